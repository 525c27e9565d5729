' Stand-in for the program's string table. The table's data is not part of these sources and
' stays hidden: GetString returns the id's own digits, so each id still names one string.
' ErrorMessages is the same table (a project import alias).
Imports System.Globalization

Namespace Global

    Public NotInheritable Class StringTable

        Private Sub New()
        End Sub

        Public Shared Function GetString(ByVal id As Integer) As String
            Return id.ToString(CultureInfo.InvariantCulture)
        End Function
    End Class
End Namespace
