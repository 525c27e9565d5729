' Normalises the cached response text in place. First it narrows wide characters. It then
' repeatedly rewrites each found marker by adding 12 to the number in the piece taken at that
' marker's position. Finally it maps the result, either by checking for further markers or by the
' length left after a regex strip. Length 2 yields two incremented values, length 4 is split in
' two, length 3 and the marker matches yield fixed table strings, and other lengths keep the text.
Imports System.Text.RegularExpressions

Partial Public Class Form12
    Inherits Form

#Region "Разбор данных в _cachedText"
    ''' <summary>
    ''' Any exception is swallowed, and a failed parse puts back the narrowed text it started
    ''' from.
    ''' </summary>
    Private Sub ParseResponse()
        _cachedText = StrConv(_cachedText, vbNarrow, 1041)
        Dim original As String = _cachedText
        Dim inte, outte As String
        Dim piece, textLength, spacePos, s7 As Object
        Try
            outte = String.Empty
            inte = String.Empty
            ' The loop runs while the lookup reports a position above -1. Each pass drops
            ' everything before that position, so it ends only when the rewritten text yields no
            ' match, and a non-numeric piece throws into the Catch.
            While CallByName(_cachedText, StringTable.GetString(1992040629), CallType.Get, StringTable.GetString(1992041920)) > -1
                textLength = CallByName(_cachedText, StringTable.GetString(1992035800), CallType.Get)
                spacePos = CallByName(_cachedText, StringTable.GetString(1992040629), CallType.Get, StringTable.GetString(1992041920), 0)
                piece = CallByName(_cachedText, StringTable.GetString(1992044784), CallType.Get, spacePos, 3)
                ' The table string is removed before parsing; for example, a remainder of "07"
                ' parses to 7 and becomes "19".
                piece = (Integer.Parse(CStr(CallByName(piece, StringTable.GetString(1992047730), CallType.Get, StringTable.GetString(1992041920), String.Empty))) + 12).ToString
                _cachedText = piece + CallByName(_cachedText, StringTable.GetString(1992044784), CallType.Get, spacePos + 3, textLength - (spacePos + 3))
            End While
            ' The checks run in order, so the first marker found fixes the result regardless of
            ' any later ones.
            If CallByName(_cachedText, StringTable.GetString(1992040629), CallType.Get, StringTable.GetString(1992041949)) > -1 Then
                _cachedText = StringTable.GetString(1992044448)
            ElseIf CallByName(_cachedText, StringTable.GetString(1992040629), CallType.Get, StringTable.GetString(1992041962)) > -1 Then
                _cachedText = StringTable.GetString(1992040553)
            ElseIf CallByName(_cachedText, StringTable.GetString(1992040629), CallType.Get, StringTable.GetString(1992041953)) > -1 Then
                _cachedText = StringTable.GetString(1992040572)
            Else
                _cachedText = Regex.Replace(CStr(_cachedText), StringTable.GetString(1992041976), String.Empty)
                s7 = CallByName(_cachedText, StringTable.GetString(1992035800), CallType.Get)
                ' s7 is the length after the regex strip; only lengths 2, 3 and 4 change the text.
                If s7 = 2 Then
                    outte = CStr(_cachedText)
                    ' These five table values keep outte as the raw text; any other value becomes
                    ' its number plus one, so "05" gives "6" and loses its leading zero.
                    If (outte = StringTable.GetString(1992219846) Or outte = StringTable.GetString(1992219860) Or outte = StringTable.GetString(1992219898) Or outte = StringTable.GetString(1992219784) Or outte = StringTable.GetString(1992219806)) = True Then
                    Else
                        outte = (Integer.Parse(CStr(_cachedText)) + 1).ToString
                    End If
                    ' inte is always the number plus two, so "05" gives "7"; a non-numeric value
                    ' throws here even when the previous parse was skipped.
                    inte = (Integer.Parse(CStr(_cachedText)) + 2).ToString
                    If inte = StringTable.GetString(1992219820) Then
                        inte = StringTable.GetString(1992219797)
                    End If
                    _cachedText = outte & StringTable.GetString(1992041867) & inte & StringTable.GetString(1992041856)
                ElseIf s7 = 3 Then
                    _cachedText = StringTable.GetString(1992044448)
                Else
                    If s7 = 4 Then
                        ' Four characters are split into the first two and the last two, with no
                        ' arithmetic.
                        outte = CStr(CallByName(_cachedText, StringTable.GetString(1992044784), CallType.Get, 0, 2))
                        inte = CStr(CallByName(_cachedText, StringTable.GetString(1992044784), CallType.Get, 2, 2))
                        _cachedText = outte & StringTable.GetString(1992041867) & inte & StringTable.GetString(1992041856)
                    End If
                End If
            End If
        Catch ex As Exception
            _cachedText = original
        End Try
    End Sub
#End Region
End Class
