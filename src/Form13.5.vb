Imports Microsoft.Office.Interop
Imports System.IO.Ports

Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rewrites _cellText in place: it ends as a fixed table string, a rewrite chosen by length, or
    ''' the saved text after any exception.
    ''' </summary>
    Private Sub ParseResult()
        ' Converts wide characters to narrow ones with the Japanese locale (1041), so the
        ' comparisons below work on half-width text.
        _cellText = StrConv(_cellText, vbNarrow, 1041)
        ' Saved after the conversion, so a failure restores the narrowed text, not the raw input.
        Dim original As String = _cellText
        Try
            Dim dateX, dateDay As String

            Dim ex As Integer
            dateX = String.Empty
            dateDay = String.Empty
            Dim chk As Boolean

            ' Each pass drops all text before the first marker and replaces the three characters
            ' starting at it with their number plus 12. With a one-character marker followed by
            ' 05, they become 17. Too few characters or non-digits throw and reach the Catch.
            While _cellText.IndexOf(StringTable.GetString(1992041920)) > -1
                Dim lf = _cellText.Length

                Dim space = _cellText.IndexOf(StringTable.GetString(1992041920), 0)
                Dim rest = _cellText.Substring(space, 3)

                ex = Integer.Parse(rest.Replace(StringTable.GetString(1992041920), String.Empty)) + 12
                rest = ex.ToString
                _cellText = rest + _cellText.Substring(space + 3, lf - (space + 3))
            End While

            ' These are checked in order before cleanup, and the first match replaces the whole
            ' text and exits.
            If _cellText.IndexOf(StringTable.GetString(1992041949)) > -1 Then _cellText = StringTable.GetString(1992044448) : Exit Sub
            If _cellText.IndexOf(StringTable.GetString(1992041962)) > -1 Then _cellText = StringTable.GetString(1992040553) : Exit Sub
            If _cellText.IndexOf(StringTable.GetString(1992041953)) > -1 Then _cellText = StringTable.GetString(1992040572) : Exit Sub
            _cellText = System.Text.RegularExpressions.Regex.Replace(_cellText, (StringTable.GetString(1992041976)), String.Empty)
            Dim len = _cellText.Length
            Select Case len
                ' If the text matches none of the listed values, 07 gives dateDay 8 and dateX 9,
                ' since ToString drops the leading zero.
                Case Is = 2
                    dateDay = _cellText
                    chk = dateDay = StringTable.GetString(1992219846) _
                    Or dateDay = StringTable.GetString(1992219860) Or dateDay = StringTable.GetString(1992219898) _
                    Or dateDay = StringTable.GetString(1992219784) Or dateDay = StringTable.GetString(1992219806)

                    If chk = True Then

                    Else
                        ex = Integer.Parse(_cellText) + 1
                        dateDay = ex.ToString
                    End If

                    ex = Integer.Parse(_cellText) + 2
                    dateX = ex.ToString
                    If dateX = StringTable.GetString(1992219820) Then dateX = StringTable.GetString(1992219797)


                    _cellText = dateDay & StringTable.GetString(1992041867) & dateX & StringTable.GetString(1992041856)

                ' Every three-character text gets the same string as the first early check.
                Case Is = 3
                    _cellText = StringTable.GetString(1992044448)

                ' The text is split into two-character halves joined with the same separators as
                ' above. Lengths other than 2, 3 and 4 keep the cleaned text.
                Case Is = 4
                    dateDay = _cellText.Substring(0, 2)
                    dateX = _cellText.Substring(2, 2)
                    _cellText = dateDay & StringTable.GetString(1992041867) & dateX & StringTable.GetString(1992041856)
            End Select


        Catch exp As Exception
            _cellText = original
        End Try

    End Sub

End Class
