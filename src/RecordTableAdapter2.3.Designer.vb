Partial Public NotInheritable Class RecordTableAdapter2
    Inherits Global.System.ComponentModel.Component

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Function InsertRecord(ByVal e As Global.System.Nullable(Of Integer), ByVal [as] As String, ByVal by As String, ByVal [do] As String, ByVal [if] As String, ByVal [in] As String, ByVal [is] As String, ByVal [on] As String, ByVal [or] As String, ByVal [add] As String, ByVal [and] As String, ByVal chk As String, ByVal [for] As String, ByVal [get] As String, ByVal hca As String, ByVal hcb As String, ByVal hcc As String, ByVal hcd As String, ByVal hce As String, ByVal hcf As String, ByVal hcg As String, ByVal hch As String, ByVal hci As String, ByVal hcj As String, ByVal hck As String, ByVal hcl As String, ByVal hcm As String, ByVal hcn As String, ByVal hco As String, ByVal hcp As String, ByVal hcq As String, ByVal hcr As String, ByVal hcs As String, ByVal hct As String, ByVal hcu As String, ByVal hcv As String, ByVal hcw As String, ByVal hcx As String, ByVal hcy As String, ByVal hcz As String, ByVal hda As String, ByVal hdb As String, ByVal hdc As String, ByVal hdd As String, ByVal hde As String, ByVal hdf As String, ByVal hdg As String, ByVal hdh As String, ByVal hdi As String, ByVal hdj As String, ByVal hdk As String, ByVal hdl As String, ByVal hdm As String, ByVal hdn As String, ByVal hdo As String, ByVal hdp As String, ByVal hdq As String, ByVal hdr As String, ByVal hds As String, ByVal hdt As String, ByVal hdu As String, ByVal hdv As String, ByVal hdw As String, ByVal hdx As String, ByVal hdy As String) As Integer
        If (e.HasValue = true) Then
            Me.GetAdapter().InsertCommand.Parameters(0).Value = CType(e.Value,Integer)
        Else
            Me.GetAdapter().InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If ([as] Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(1).Value = CType([as],String)
        End If
        If (by Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(2).Value = CType(by,String)
        End If
        If ([do] Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(3).Value = CType([do],String)
        End If
        If ([if] Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(4).Value = CType([if],String)
        End If
        If ([in] Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(5).Value = CType([in],String)
        End If
        If ([is] Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(6).Value = CType([is],String)
        End If
        If ([on] Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(7).Value = CType([on],String)
        End If
        If ([or] Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(8).Value = CType([or],String)
        End If
        If ([add] Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(9).Value = CType([add],String)
        End If
        If ([and] Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(10).Value = CType([and],String)
        End If
        If (chk Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(11).Value = CType(chk,String)
        End If
        If ([for] Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(12).Value = CType([for],String)
        End If
        If ([get] Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(13).Value = CType([get],String)
        End If
        If (hca Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(14).Value = CType(hca,String)
        End If
        If (hcb Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(15).Value = CType(hcb,String)
        End If
        If (hcc Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(16).Value = CType(hcc,String)
        End If
        If (hcd Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(17).Value = CType(hcd,String)
        End If
        If (hce Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(18).Value = CType(hce,String)
        End If
        If (hcf Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(19).Value = CType(hcf,String)
        End If
        If (hcg Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(20).Value = CType(hcg,String)
        End If
        If (hch Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(21).Value = CType(hch,String)
        End If
        If (hci Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(22).Value = CType(hci,String)
        End If
        If (hcj Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(23).Value = CType(hcj,String)
        End If
        If (hck Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(24).Value = CType(hck,String)
        End If
        If (hcl Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(25).Value = CType(hcl,String)
        End If
        If (hcm Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(26).Value = CType(hcm,String)
        End If
        If (hcn Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(27).Value = CType(hcn,String)
        End If
        If (hco Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(28).Value = CType(hco,String)
        End If
        If (hcp Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(29).Value = CType(hcp,String)
        End If
        If (hcq Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(30).Value = CType(hcq,String)
        End If
        If (hcr Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(31).Value = CType(hcr,String)
        End If
        If (hcs Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(32).Value = CType(hcs,String)
        End If
        If (hct Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(33).Value = CType(hct,String)
        End If
        If (hcu Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(34).Value = CType(hcu,String)
        End If
        If (hcv Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(35).Value = CType(hcv,String)
        End If
        If (hcw Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(36).Value = CType(hcw,String)
        End If
        If (hcx Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(37).Value = CType(hcx,String)
        End If
        If (hcy Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(38).Value = CType(hcy,String)
        End If
        If (hcz Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(39).Value = CType(hcz,String)
        End If
        If (hda Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(40).Value = CType(hda,String)
        End If
        If (hdb Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(41).Value = CType(hdb,String)
        End If
        If (hdc Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(42).Value = CType(hdc,String)
        End If
        If (hdd Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(43).Value = CType(hdd,String)
        End If
        If (hde Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(44).Value = CType(hde,String)
        End If
        If (hdf Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(45).Value = CType(hdf,String)
        End If
        If (hdg Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(46).Value = CType(hdg,String)
        End If
        If (hdh Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(47).Value = CType(hdh,String)
        End If
        If (hdi Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(48).Value = CType(hdi,String)
        End If
        If (hdj Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(49).Value = CType(hdj,String)
        End If
        If (hdk Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(50).Value = CType(hdk,String)
        End If
        If (hdl Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(51).Value = CType(hdl,String)
        End If
        If (hdm Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(52).Value = CType(hdm,String)
        End If
        If (hdn Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(53).Value = CType(hdn,String)
        End If
        If (hdo Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(54).Value = CType(hdo,String)
        End If
        If (hdp Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(55).Value = CType(hdp,String)
        End If
        If (hdq Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(56).Value = CType(hdq,String)
        End If
        If (hdr Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(57).Value = CType(hdr,String)
        End If
        If (hds Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(58).Value = CType(hds,String)
        End If
        If (hdt Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(59).Value = CType(hdt,String)
        End If
        If (hdu Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(60).Value = CType(hdu,String)
        End If
        If (hdv Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(61).Value = CType(hdv,String)
        End If
        If (hdw Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(62).Value = CType(hdw,String)
        End If
        If (hdx Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(63).Value = CType(hdx,String)
        End If
        If (hdy Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(64).Value = CType(hdy,String)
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
End Class
