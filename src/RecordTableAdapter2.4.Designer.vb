Partial Public NotInheritable Class RecordTableAdapter2
    Inherits Global.System.ComponentModel.Component

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function UpdateRecord(ByVal value1 As Global.System.Nullable(Of Integer), ByVal value2 As String, ByVal value3 As String, ByVal value4 As String, ByVal value5 As String, ByVal value6 As String, ByVal value7 As String, ByVal value8 As String, ByVal value9 As String, ByVal value10 As String,
                                 ByVal value11 As String, ByVal value12 As String, ByVal value13 As String, ByVal value14 As String, ByVal value15 As String, ByVal value16 As String, ByVal value17 As String, ByVal value18 As String, ByVal value19 As String, ByVal value20 As String,
                                 ByVal value21 As String, ByVal value22 As String, ByVal value23 As String, ByVal value24 As String, ByVal value25 As String, ByVal value26 As String, ByVal value27 As String, ByVal value28 As String, ByVal value29 As String, ByVal value30 As String,
                                 ByVal value31 As String, ByVal value32 As String, ByVal value33 As String, ByVal value34 As String, ByVal value35 As String, ByVal value36 As String, ByVal value37 As String, ByVal value38 As String, ByVal value39 As String, ByVal value40 As String,
                                 ByVal value41 As String, ByVal value42 As String, ByVal value43 As String, ByVal value44 As String, ByVal value45 As String, ByVal value46 As String, ByVal value47 As String, ByVal value48 As String, ByVal value49 As String, ByVal value50 As String,
                                 ByVal value51 As String, ByVal value52 As String, ByVal value53 As String, ByVal value54 As String, ByVal value55 As String, ByVal value56 As String, ByVal value57 As String, ByVal value58 As String, ByVal value59 As String, ByVal value60 As String,
                                 ByVal value61 As String, ByVal value62 As String, ByVal value63 As String, ByVal value64 As String, ByVal value65 As String, ByVal value66 As Global.System.Nullable(Of Integer),
                                 ByVal original1 As String, ByVal original2 As String, ByVal original3 As String, ByVal original4 As String, ByVal original5 As String, ByVal original6 As String, ByVal original7 As String, ByVal original8 As String, ByVal original9 As String, ByVal original10 As String,
                                 ByVal original11 As String, ByVal original12 As String, ByVal original13 As String, ByVal original14 As String, ByVal original15 As String, ByVal original16 As String, ByVal original17 As String, ByVal original18 As String, ByVal original19 As String, ByVal original20 As String,
                                 ByVal original21 As String, ByVal original22 As String, ByVal original23 As String, ByVal original24 As String, ByVal original25 As String, ByVal original26 As String, ByVal original27 As String, ByVal original28 As String, ByVal original29 As String, ByVal original30 As String,
                                 ByVal original31 As String, ByVal original32 As String, ByVal original33 As String, ByVal original34 As String, ByVal original35 As String, ByVal original36 As String, ByVal original37 As String, ByVal original38 As String, ByVal original39 As String, ByVal original40 As String,
                                 ByVal original41 As String, ByVal original42 As String, ByVal original43 As String, ByVal original44 As String, ByVal original45 As String, ByVal original46 As String, ByVal original47 As String, ByVal original48 As String, ByVal original49 As String, ByVal original50 As String,
                                 ByVal original51 As String, ByVal original52 As String, ByVal original53 As String, ByVal original54 As String, ByVal original55 As String, ByVal original56 As String, ByVal original57 As String, ByVal original58 As String, ByVal original59 As String, ByVal original60 As String,
                                 ByVal original61 As String, ByVal original62 As String, ByVal original63 As String) As Integer
        If (value1.HasValue = True) Then
            Me.GetAdapter().UpdateCommand.Parameters(0).Value = CType(value1.Value, Integer)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (value2 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(1).Value = CType(value2, String)
        End If
        If (value3 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(2).Value = CType(value3, String)
        End If
        If (value4 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(3).Value = CType(value4, String)
        End If
        If (value5 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(4).Value = CType(value5, String)
        End If
        If (value6 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(5).Value = CType(value6, String)
        End If
        If (value7 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(6).Value = CType(value7, String)
        End If
        If (value8 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(7).Value = CType(value8, String)
        End If
        If (value9 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(8).Value = CType(value9, String)
        End If
        If (value10 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(9).Value = CType(value10, String)
        End If
        If (value11 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(10).Value = CType(value11, String)
        End If
        If (value12 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(11).Value = CType(value12, String)
        End If
        If (value13 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(12).Value = CType(value13, String)
        End If
        If (value14 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(13).Value = CType(value14, String)
        End If
        If (value15 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(14).Value = CType(value15, String)
        End If
        If (value16 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(15).Value = CType(value16, String)
        End If
        If (value17 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(16).Value = CType(value17, String)
        End If
        If (value18 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(17).Value = CType(value18, String)
        End If
        If (value19 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(18).Value = CType(value19, String)
        End If
        If (value20 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(19).Value = CType(value20, String)
        End If
        If (value21 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(20).Value = CType(value21, String)
        End If
        If (value22 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(21).Value = CType(value22, String)
        End If
        If (value23 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(22).Value = CType(value23, String)
        End If
        If (value24 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(23).Value = CType(value24, String)
        End If
        If (value25 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(24).Value = CType(value25, String)
        End If
        If (value26 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(25).Value = CType(value26, String)
        End If
        If (value27 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(26).Value = CType(value27, String)
        End If
        If (value28 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(27).Value = CType(value28, String)
        End If
        If (value29 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(28).Value = CType(value29, String)
        End If
        If (value30 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(29).Value = CType(value30, String)
        End If
        If (value31 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(30).Value = CType(value31, String)
        End If
        If (value32 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(31).Value = CType(value32, String)
        End If
        If (value33 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(32).Value = CType(value33, String)
        End If
        If (value34 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(33).Value = CType(value34, String)
        End If
        If (value35 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(34).Value = CType(value35, String)
        End If
        If (value36 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(35).Value = CType(value36, String)
        End If
        If (value37 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(36).Value = CType(value37, String)
        End If
        If (value38 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(37).Value = CType(value38, String)
        End If
        If (value39 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(38).Value = CType(value39, String)
        End If
        If (value40 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(39).Value = CType(value40, String)
        End If
        If (value41 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(40).Value = CType(value41, String)
        End If
        If (value42 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(41).Value = CType(value42, String)
        End If
        If (value43 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(42).Value = CType(value43, String)
        End If
        If (value44 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(43).Value = CType(value44, String)
        End If
        If (value45 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(44).Value = CType(value45, String)
        End If
        If (value46 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(45).Value = CType(value46, String)
        End If
        If (value47 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(46).Value = CType(value47, String)
        End If
        If (value48 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(47).Value = CType(value48, String)
        End If
        If (value49 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(48).Value = CType(value49, String)
        End If
        If (value50 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(49).Value = CType(value50, String)
        End If
        If (value51 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(50).Value = CType(value51, String)
        End If
        If (value52 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(51).Value = CType(value52, String)
        End If
        If (value53 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(52).Value = CType(value53, String)
        End If
        If (value54 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(53).Value = CType(value54, String)
        End If
        If (value55 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(54).Value = CType(value55, String)
        End If
        If (value56 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(55).Value = CType(value56, String)
        End If
        If (value57 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(56).Value = CType(value57, String)
        End If
        If (value58 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(57).Value = CType(value58, String)
        End If
        If (value59 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(58).Value = CType(value59, String)
        End If
        If (value60 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(59).Value = CType(value60, String)
        End If
        If (value61 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(60).Value = CType(value61, String)
        End If
        If (value62 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(61).Value = CType(value62, String)
        End If
        If (value63 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(62).Value = CType(value63, String)
        End If
        If (value64 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(63).Value = CType(value64, String)
        End If
        If (value65 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(64).Value = CType(value65, String)
        End If
        If (value66.HasValue = True) Then
            Me.GetAdapter().UpdateCommand.Parameters(65).Value = CType(value66.Value, Integer)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
        End If
        If (original1 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(66).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(66).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(67).Value = CType(original1, String)
        End If
        If (original2 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(68).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(68).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(69).Value = CType(original2, String)
        End If
        If (original3 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(70).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(70).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(71).Value = CType(original3, String)
        End If
        If (original4 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(72).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(72).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(73).Value = CType(original4, String)
        End If
        If (original5 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(74).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(74).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(75).Value = CType(original5, String)
        End If
        If (original6 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(76).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(76).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(77).Value = CType(original6, String)
        End If
        If (original7 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(78).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(78).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(79).Value = CType(original7, String)
        End If
        If (original8 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(80).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(80).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(81).Value = CType(original8, String)
        End If
        If (original9 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(82).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(82).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(83).Value = CType(original9, String)
        End If
        If (original10 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(84).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(84).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(85).Value = CType(original10, String)
        End If
        If (original11 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(86).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(86).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(87).Value = CType(original11, String)
        End If
        If (original12 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(88).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(88).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(89).Value = CType(original12, String)
        End If
        If (original13 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(90).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(90).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(91).Value = CType(original13, String)
        End If
        If (original14 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(92).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(92).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(93).Value = CType(original14, String)
        End If
        If (original15 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(94).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(94).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(95).Value = CType(original15, String)
        End If
        If (original16 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(96).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(96).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(97).Value = CType(original16, String)
        End If
        If (original17 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(98).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(98).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(99).Value = CType(original17, String)
        End If
        If (original18 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(100).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(100).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(101).Value = CType(original18, String)
        End If
        If (original19 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(102).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(102).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(103).Value = CType(original19, String)
        End If
        If (original20 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(104).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(104).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(105).Value = CType(original20, String)
        End If
        If (original21 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(106).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(106).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(107).Value = CType(original21, String)
        End If
        If (original22 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(108).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(108).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(109).Value = CType(original22, String)
        End If
        If (original23 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(110).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(110).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(111).Value = CType(original23, String)
        End If
        If (original24 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(112).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(112).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(113).Value = CType(original24, String)
        End If
        If (original25 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(114).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(114).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(115).Value = CType(original25, String)
        End If
        If (original26 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(116).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(116).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(117).Value = CType(original26, String)
        End If
        If (original27 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(118).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(118).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(119).Value = CType(original27, String)
        End If
        If (original28 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(120).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(120).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(121).Value = CType(original28, String)
        End If
        If (original29 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(122).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(122).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(123).Value = CType(original29, String)
        End If
        If (original30 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(124).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(124).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(125).Value = CType(original30, String)
        End If
        If (original31 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(126).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(126).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(127).Value = CType(original31, String)
        End If
        If (original32 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(128).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(128).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(129).Value = CType(original32, String)
        End If
        If (original33 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(130).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(130).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(131).Value = CType(original33, String)
        End If
        If (original34 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(132).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(132).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(133).Value = CType(original34, String)
        End If
        If (original35 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(134).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(134).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(135).Value = CType(original35, String)
        End If
        If (original36 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(136).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(136).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(137).Value = CType(original36, String)
        End If
        If (original37 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(138).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(138).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(139).Value = CType(original37, String)
        End If
        If (original38 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(140).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(140).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(141).Value = CType(original38, String)
        End If
        If (original39 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(142).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(142).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(143).Value = CType(original39, String)
        End If
        If (original40 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(144).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(144).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(145).Value = CType(original40, String)
        End If
        If (original41 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(146).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(146).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(147).Value = CType(original41, String)
        End If
        If (original42 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(148).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(148).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(149).Value = CType(original42, String)
        End If
        If (original43 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(150).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(150).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(151).Value = CType(original43, String)
        End If
        If (original44 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(152).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(152).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(153).Value = CType(original44, String)
        End If
        If (original45 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(154).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(154).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(155).Value = CType(original45, String)
        End If
        If (original46 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(156).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(156).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(157).Value = CType(original46, String)
        End If
        If (original47 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(158).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(158).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(159).Value = CType(original47, String)
        End If
        If (original48 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(160).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(160).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(161).Value = CType(original48, String)
        End If
        If (original49 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(162).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(162).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(163).Value = CType(original49, String)
        End If
        If (original50 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(164).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(164).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(165).Value = CType(original50, String)
        End If
        If (original51 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(166).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(166).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(167).Value = CType(original51, String)
        End If
        If (original52 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(168).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(168).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(169).Value = CType(original52, String)
        End If
        If (original53 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(170).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(170).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(171).Value = CType(original53, String)
        End If
        If (original54 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(172).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(172).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(173).Value = CType(original54, String)
        End If
        If (original55 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(174).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(174).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(175).Value = CType(original55, String)
        End If
        If (original56 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(176).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(176).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(177).Value = CType(original56, String)
        End If
        If (original57 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(178).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(178).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(179).Value = CType(original57, String)
        End If
        If (original58 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(180).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(180).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(181).Value = CType(original58, String)
        End If
        If (original59 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(182).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(182).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(183).Value = CType(original59, String)
        End If
        If (original60 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(184).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(184).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(185).Value = CType(original60, String)
        End If
        If (original61 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(186).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(186).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(187).Value = CType(original61, String)
        End If
        If (original62 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(188).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(188).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(189).Value = CType(original62, String)
        End If
        If (original63 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(190).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(190).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(191).Value = CType(original63, String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().UpdateCommand.Connection.State
        If ((Me.GetAdapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().UpdateCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetAdapter().UpdateCommand.ExecuteNonQuery()
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().UpdateCommand.Connection.Close()
            End If
        End Try
    End Function
End Class
