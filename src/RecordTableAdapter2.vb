' Component that offers a single update entry point: it takes 127 string values and a nullable id
' in one parameter order and passes them on to UpdateRecord in another, returning that call's
' integer unchanged. Because it inherits Component, it can be placed on a design surface. The
' attributes on Update3 make it the method that data-source designers and controls pick by default
' for updates.
Partial Public NotInheritable Class RecordTableAdapter2
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' DataObjectMethodAttribute with Update and True marks this as the default update method that
    ''' data-source controls bound to this component will call. DebuggerNonUserCodeAttribute makes
    ''' the debugger step over its body. The nullable id sits between value64 and value65 in this
    ''' signature, so a caller who binds by position must put it 65th of the 128 parameters. Its
    ''' value, set or empty, is passed on as is.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True),
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>
    Public Function Update3(
                ByVal value1 As String, ByVal value2 As String, ByVal value3 As String, ByVal value4 As String,
                ByVal value5 As String, ByVal value6 As String, ByVal value7 As String, ByVal value8 As String,
                ByVal value9 As String, ByVal value10 As String, ByVal value11 As String, ByVal value12 As String,
                ByVal value13 As String, ByVal value14 As String, ByVal value15 As String, ByVal value16 As String,
                ByVal value17 As String, ByVal value18 As String, ByVal value19 As String, ByVal value20 As String,
                ByVal value21 As String, ByVal value22 As String, ByVal value23 As String, ByVal value24 As String,
                ByVal value25 As String, ByVal value26 As String, ByVal value27 As String, ByVal value28 As String,
                ByVal value29 As String, ByVal value30 As String, ByVal value31 As String, ByVal value32 As String,
                ByVal value33 As String, ByVal value34 As String, ByVal value35 As String, ByVal value36 As String,
                ByVal value37 As String, ByVal value38 As String, ByVal value39 As String, ByVal value40 As String,
                ByVal value41 As String, ByVal value42 As String, ByVal value43 As String, ByVal value44 As String,
                ByVal value45 As String, ByVal value46 As String, ByVal value47 As String, ByVal value48 As String,
                ByVal value49 As String, ByVal value50 As String, ByVal value51 As String, ByVal value52 As String,
                ByVal value53 As String, ByVal value54 As String, ByVal value55 As String, ByVal value56 As String,
                ByVal value57 As String, ByVal value58 As String, ByVal value59 As String, ByVal value60 As String,
                ByVal value61 As String, ByVal value62 As String, ByVal value63 As String, ByVal value64 As String,
                ByVal id As Global.System.Nullable(Of Integer),
                ByVal value65 As String, ByVal value66 As String, ByVal value67 As String, ByVal value68 As String,
                ByVal value69 As String, ByVal value70 As String, ByVal value71 As String, ByVal value72 As String,
                ByVal value73 As String, ByVal value74 As String, ByVal value75 As String, ByVal value76 As String,
                ByVal value77 As String, ByVal value78 As String, ByVal value79 As String, ByVal value80 As String,
                ByVal value81 As String, ByVal value82 As String, ByVal value83 As String, ByVal value84 As String,
                ByVal value85 As String, ByVal value86 As String, ByVal value87 As String, ByVal value88 As String,
                ByVal value89 As String, ByVal value90 As String, ByVal value91 As String, ByVal value92 As String,
                ByVal value93 As String, ByVal value94 As String, ByVal value95 As String, ByVal value96 As String,
                ByVal value97 As String, ByVal value98 As String, ByVal value99 As String, ByVal value100 As String,
                ByVal value101 As String, ByVal value102 As String, ByVal value103 As String, ByVal value104 As String,
                ByVal value105 As String, ByVal value106 As String, ByVal value107 As String, ByVal value108 As String,
                ByVal value109 As String, ByVal value110 As String, ByVal value111 As String, ByVal value112 As String,
                ByVal value113 As String, ByVal value114 As String, ByVal value115 As String, ByVal value116 As String,
                ByVal value117 As String, ByVal value118 As String, ByVal value119 As String, ByVal value120 As String,
                ByVal value121 As String, ByVal value122 As String, ByVal value123 As String, ByVal value124 As String,
                ByVal value125 As String, ByVal value126 As String, ByVal value127 As String) As Integer

        ' The arguments are re-laid out, not passed straight through: id goes first and again
        ' after value64, giving UpdateRecord 129 arguments (1 + 64 + 1 + 63). Traced by position,
        ' value1 lands at 2 and value64 at 65. id repeats at 66, value65 lands at 67 and value127
        ' at 129. Every value argument is a String, so the compiler will not catch two swapped or
        ' shifted values. Any edit to this list or to the Update3 signature must keep both orders
        ' matched by hand, or each later column will silently receive its neighbour's value.
        Dim result As Integer = Me.UpdateRecord(
             id,
             value1, value2, value3, value4, value5, value6, value7, value8,
             value9, value10, value11, value12, value13, value14, value15, value16,
             value17, value18, value19, value20, value21, value22, value23, value24,
             value25, value26, value27, value28, value29, value30, value31, value32,
             value33, value34, value35, value36, value37, value38, value39, value40,
             value41, value42, value43, value44, value45, value46, value47, value48,
             value49, value50, value51, value52, value53, value54, value55, value56,
             value57, value58, value59, value60, value61, value62, value63, value64,
             id,
             value65, value66, value67, value68, value69, value70, value71, value72,
             value73, value74, value75, value76, value77, value78, value79, value80,
             value81, value82, value83, value84, value85, value86, value87, value88,
             value89, value90, value91, value92, value93, value94, value95, value96,
             value97, value98, value99, value100, value101, value102, value103, value104,
             value105, value106, value107, value108, value109, value110, value111, value112,
             value113, value114, value115, value116, value117, value118, value119, value120,
             value121, value122, value123, value124, value125, value126, value127)
        ' UpdateRecord's integer is returned as it comes, with no check of its value here, so
        ' callers see exactly what UpdateRecord reports.
        Return result
    End Function

End Class
