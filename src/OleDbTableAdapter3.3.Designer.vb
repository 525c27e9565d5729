Option Strict Off
Option Explicit On

Partial Public NotInheritable Class OleDbTableAdapter3
    Inherits Global.System.ComponentModel.Component
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function Insert(ByVal id As Global.System.Nullable(Of Integer), ByVal field1 As String, ByVal field2 As String, ByVal field3 As String, ByVal field4 As String, ByVal field5 As String, ByVal field6 As String, ByVal field7 As String, ByVal field8 As String, ByVal field9 As String, ByVal field10 As String, ByVal field11 As String, ByVal field12 As String, ByVal field13 As String, ByVal field14 As String, ByVal field15 As String, ByVal field16 As String, ByVal field17 As String, ByVal field18 As String, ByVal field19 As String, ByVal field20 As String, ByVal field21 As String, ByVal field22 As String, ByVal field23 As String, ByVal field24 As String, ByVal field25 As String, ByVal field26 As String, ByVal field27 As String, ByVal field28 As String, ByVal field29 As String, ByVal field30 As String, ByVal field31 As String, ByVal field32 As String, ByVal field33 As String, ByVal field34 As String, ByVal field35 As String, ByVal field36 As String, ByVal field37 As String, ByVal field38 As String, ByVal field39 As String, ByVal field40 As String, ByVal field41 As String, ByVal field42 As String, ByVal field43 As String, ByVal field44 As String, ByVal field45 As String, ByVal field46 As String, ByVal field47 As String, ByVal field48 As String, ByVal field49 As String, ByVal field50 As String, ByVal field51 As String, ByVal field52 As String, ByVal field53 As String, ByVal field54 As String, ByVal field55 As String, ByVal field56 As String, ByVal field57 As String, ByVal field58 As String, ByVal field59 As String, ByVal field60 As String, ByVal field61 As String, ByVal field62 As String, ByVal field63 As String, ByVal field64 As String) As Integer
        If (id.HasValue = true) Then
            Me.EnsureAdapter().InsertCommand.Parameters(0).Value = CType(id.Value,Integer)
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (field1 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(1).Value = CType(field1,String)
        End If
        If (field2 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(2).Value = CType(field2,String)
        End If
        If (field3 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(3).Value = CType(field3,String)
        End If
        If (field4 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(4).Value = CType(field4,String)
        End If
        If (field5 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(5).Value = CType(field5,String)
        End If
        If (field6 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(6).Value = CType(field6,String)
        End If
        If (field7 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(7).Value = CType(field7,String)
        End If
        If (field8 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(8).Value = CType(field8,String)
        End If
        If (field9 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(9).Value = CType(field9,String)
        End If
        If (field10 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(10).Value = CType(field10,String)
        End If
        If (field11 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(11).Value = CType(field11,String)
        End If
        If (field12 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(12).Value = CType(field12,String)
        End If
        If (field13 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(13).Value = CType(field13,String)
        End If
        If (field14 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(14).Value = CType(field14,String)
        End If
        If (field15 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(15).Value = CType(field15,String)
        End If
        If (field16 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(16).Value = CType(field16,String)
        End If
        If (field17 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(17).Value = CType(field17,String)
        End If
        If (field18 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(18).Value = CType(field18,String)
        End If
        If (field19 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(19).Value = CType(field19,String)
        End If
        If (field20 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(20).Value = CType(field20,String)
        End If
        If (field21 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(21).Value = CType(field21,String)
        End If
        If (field22 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(22).Value = CType(field22,String)
        End If
        If (field23 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(23).Value = CType(field23,String)
        End If
        If (field24 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(24).Value = CType(field24,String)
        End If
        If (field25 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(25).Value = CType(field25,String)
        End If
        If (field26 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(26).Value = CType(field26,String)
        End If
        If (field27 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(27).Value = CType(field27,String)
        End If
        If (field28 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(28).Value = CType(field28,String)
        End If
        If (field29 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(29).Value = CType(field29,String)
        End If
        If (field30 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(30).Value = CType(field30,String)
        End If
        If (field31 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(31).Value = CType(field31,String)
        End If
        If (field32 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(32).Value = CType(field32,String)
        End If
        If (field33 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(33).Value = CType(field33,String)
        End If
        If (field34 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(34).Value = CType(field34,String)
        End If
        If (field35 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(35).Value = CType(field35,String)
        End If
        If (field36 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(36).Value = CType(field36,String)
        End If
        If (field37 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(37).Value = CType(field37,String)
        End If
        If (field38 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(38).Value = CType(field38,String)
        End If
        If (field39 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(39).Value = CType(field39,String)
        End If
        If (field40 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(40).Value = CType(field40,String)
        End If
        If (field41 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(41).Value = CType(field41,String)
        End If
        If (field42 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(42).Value = CType(field42,String)
        End If
        If (field43 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(43).Value = CType(field43,String)
        End If
        If (field44 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(44).Value = CType(field44,String)
        End If
        If (field45 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(45).Value = CType(field45,String)
        End If
        If (field46 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(46).Value = CType(field46,String)
        End If
        If (field47 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(47).Value = CType(field47,String)
        End If
        If (field48 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(48).Value = CType(field48,String)
        End If
        If (field49 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(49).Value = CType(field49,String)
        End If
        If (field50 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(50).Value = CType(field50,String)
        End If
        If (field51 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(51).Value = CType(field51,String)
        End If
        If (field52 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(52).Value = CType(field52,String)
        End If
        If (field53 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(53).Value = CType(field53,String)
        End If
        If (field54 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(54).Value = CType(field54,String)
        End If
        If (field55 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(55).Value = CType(field55,String)
        End If
        If (field56 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(56).Value = CType(field56,String)
        End If
        If (field57 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(57).Value = CType(field57,String)
        End If
        If (field58 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(58).Value = CType(field58,String)
        End If
        If (field59 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(59).Value = CType(field59,String)
        End If
        If (field60 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(60).Value = CType(field60,String)
        End If
        If (field61 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(61).Value = CType(field61,String)
        End If
        If (field62 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(62).Value = CType(field62,String)
        End If
        If (field63 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(63).Value = CType(field63,String)
        End If
        If (field64 Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(64).Value = CType(field64,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter().InsertCommand.Connection.State
        If ((Me.EnsureAdapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter().InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter().InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
End Class
