Option Strict Off
Option Explicit On

Partial Public NotInheritable Class OleDbTableAdapter3
    Inherits Global.System.ComponentModel.Component

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecords(  _
                ByVal value1 As String,  _
                ByVal value2 As String,  _
                ByVal value3 As String,  _
                ByVal value4 As String,  _
                ByVal value5 As String,  _
                ByVal value6 As String,  _
                ByVal value7 As String,  _
                ByVal value8 As String,  _
                ByVal value9 As String,  _
                ByVal value10 As String,  _
                ByVal value11 As String,  _
                ByVal value12 As String,  _
                ByVal value13 As String,  _
                ByVal value14 As String,  _
                ByVal value15 As String,  _
                ByVal value16 As String,  _
                ByVal value17 As String,  _
                ByVal value18 As String,  _
                ByVal value19 As String,  _
                ByVal value20 As String,  _
                ByVal value21 As String,  _
                ByVal value22 As String,  _
                ByVal value23 As String,  _
                ByVal value24 As String,  _
                ByVal value25 As String,  _
                ByVal value26 As String,  _
                ByVal value27 As String,  _
                ByVal value28 As String,  _
                ByVal value29 As String,  _
                ByVal value30 As String,  _
                ByVal value31 As String,  _
                ByVal value32 As String,  _
                ByVal value33 As String,  _
                ByVal value34 As String,  _
                ByVal value35 As String,  _
                ByVal value36 As String,  _
                ByVal value37 As String,  _
                ByVal value38 As String,  _
                ByVal value39 As String,  _
                ByVal value40 As String,  _
                ByVal value41 As String,  _
                ByVal value42 As String,  _
                ByVal value43 As String,  _
                ByVal value44 As String,  _
                ByVal value45 As String,  _
                ByVal value46 As String,  _
                ByVal value47 As String,  _
                ByVal value48 As String,  _
                ByVal value49 As String,  _
                ByVal value50 As String,  _
                ByVal value51 As String,  _
                ByVal value52 As String,  _
                ByVal value53 As String,  _
                ByVal value54 As String,  _
                ByVal value55 As String,  _
                ByVal value56 As String,  _
                ByVal value57 As String,  _
                ByVal value58 As String,  _
                ByVal value59 As String,  _
                ByVal value60 As String,  _
                ByVal value61 As String,  _
                ByVal value62 As String,  _
                ByVal value63 As String,  _
                ByVal value64 As String,  _
                ByVal value65 As Global.System.Nullable(Of Integer),  _
                ByVal value66 As String,  _
                ByVal value67 As String,  _
                ByVal value68 As String,  _
                ByVal value69 As String,  _
                ByVal value70 As String,  _
                ByVal value71 As String,  _
                ByVal value72 As String,  _
                ByVal value73 As String,  _
                ByVal value74 As String,  _
                ByVal value75 As String,  _
                ByVal value76 As String,  _
                ByVal value77 As String,  _
                ByVal value78 As String,  _
                ByVal value79 As String,  _
                ByVal value80 As String,  _
                ByVal value81 As String,  _
                ByVal value82 As String,  _
                ByVal value83 As String,  _
                ByVal value84 As String,  _
                ByVal value85 As String,  _
                ByVal value86 As String,  _
                ByVal value87 As String,  _
                ByVal value88 As String,  _
                ByVal value89 As String,  _
                ByVal value90 As String,  _
                ByVal value91 As String,  _
                ByVal value92 As String,  _
                ByVal value93 As String,  _
                ByVal value94 As String,  _
                ByVal value95 As String,  _
                ByVal value96 As String,  _
                ByVal value97 As String,  _
                ByVal value98 As String,  _
                ByVal value99 As String,  _
                ByVal value100 As String,  _
                ByVal value101 As String,  _
                ByVal value102 As String,  _
                ByVal value103 As String,  _
                ByVal value104 As String,  _
                ByVal value105 As String,  _
                ByVal value106 As String,  _
                ByVal value107 As String,  _
                ByVal value108 As String,  _
                ByVal value109 As String,  _
                ByVal value110 As String,  _
                ByVal value111 As String,  _
                ByVal value112 As String,  _
                ByVal value113 As String,  _
                ByVal value114 As String,  _
                ByVal value115 As String,  _
                ByVal value116 As String,  _
                ByVal value117 As String,  _
                ByVal value118 As String,  _
                ByVal value119 As String,  _
                ByVal value120 As String,  _
                ByVal value121 As String,  _
                ByVal value122 As String,  _
                ByVal value123 As String,  _
                ByVal value124 As String,  _
                ByVal value125 As String,  _
                ByVal value126 As String,  _
                ByVal value127 As String,  _
                ByVal value128 As String) As Integer
        Dim returnValue As Integer = Me.UpdateRecord(value65, value1, value2, value3, value4, value5, value6, value7, value8, value9, value10, value11, value12, value13, value14, value15, value16, value17, value18, value19, value20, value21, value22, value23, value24, value25, value26, value27, value28, value29, value30, value31, value32, value33, value34, value35, value36, value37, value38, value39, value40, value41, value42, value43, value44, value45, value46, value47, value48, value49, value50, value51, value52, value53, value54, value55, value56, value57, value58, value59, value60, value61, value62, value63, value64, value65, value66, value67, value68, value69, value70, value71, value72, value73, value74, value75, value76, value77, value78, value79, value80, value81, value82, value83, value84, value85, value86, value87, value88, value89, value90, value91, value92, value93, value94, value95, value96, value97, value98, value99, value100, value101, value102, value103, value104, value105, value106, value107, value108, value109, value110, value111, value112, value113, value114, value115, value116, value117, value118, value119, value120, value121, value122, value123, value124, value125, value126, value127, value128)
        Return returnValue
    End Function
End Class
