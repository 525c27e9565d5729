' Stand-in for the Excel interop library (Microsoft.Office.Interop.Excel), which is not served
' here, and for Excel itself, which is not installed. It declares only the types and members
' the program calls: cell values are kept in memory, Workbooks.Open fails for a file that does
' not exist, and a workbook closed with SaveChanges True writes its values as tab-separated text.
Imports System.IO
Imports System.Text

Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum XlWindowState
        xlMinimized
    End Enum

    Public Class Application

        Private ReadOnly _workbooks As New Workbooks()

        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean
        Public Property WindowState As XlWindowState

        Public ReadOnly Property Application() As Application
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Workbooks() As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks

        Public Function Open(ByVal Filename As String) As Workbook
            If Not File.Exists(Filename) Then
                Throw New FileNotFoundException(Nothing, Filename)
            End If
            Return New Workbook(Filename)
        End Function
    End Class

    Public Class Workbook

        Private ReadOnly _fileName As String
        Private ReadOnly _sheets As New SortedDictionary(Of Integer, Worksheet)

        Friend Sub New(ByVal fileName As String)
            _fileName = fileName
        End Sub

        Public Property Saved As Boolean

        Public ReadOnly Property Sheets(ByVal Index As Integer) As Worksheet
            Get
                If Not _sheets.ContainsKey(Index) Then
                    _sheets.Add(Index, New Worksheet())
                End If
                Return _sheets(Index)
            End Get
        End Property

        Public ReadOnly Property Worksheets(ByVal Index As Integer) As Worksheet
            Get
                Return Sheets(Index)
            End Get
        End Property

        ' Writes the sheets in index order, one line per row, the columns separated by tabs.
        Public Sub Close(ByVal SaveChanges As Boolean, Optional ByVal Filename As String = Nothing)
            If Not SaveChanges Then
                Return
            End If
            Dim text As New StringBuilder()
            For Each sheet As Worksheet In _sheets.Values
                sheet.AppendText(text)
            Next
            File.WriteAllText(If(Filename, _fileName), text.ToString())
        End Sub
    End Class

    Public Class Worksheet

        Private ReadOnly _values As New Dictionary(Of (Row As Integer, Column As Integer), Object)

        Public ReadOnly Property Cells(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Range
            Get
                Return New Range(_values, RowIndex, ColumnIndex)
            End Get
        End Property

        Friend Sub AppendText(ByVal text As StringBuilder)
            Dim lastRow As Integer = 0
            Dim lastColumn As Integer = 0
            For Each cell As (Row As Integer, Column As Integer) In _values.Keys
                lastRow = Math.Max(lastRow, cell.Row)
                lastColumn = Math.Max(lastColumn, cell.Column)
            Next
            For r As Integer = 1 To lastRow
                For c As Integer = 1 To lastColumn
                    If c > 1 Then text.Append(ControlChars.Tab)
                    If _values.ContainsKey((r, c)) Then text.Append(Convert.ToString(_values((r, c))))
                Next
                text.AppendLine()
            Next
        End Sub
    End Class

    Public Class Range

        Private ReadOnly _values As Dictionary(Of (Row As Integer, Column As Integer), Object)
        Private ReadOnly _row As Integer
        Private ReadOnly _column As Integer

        Friend Sub New(ByVal values As Dictionary(Of (Row As Integer, Column As Integer), Object), ByVal row As Integer, ByVal column As Integer)
            _values = values
            _row = row
            _column = column
        End Sub

        Public Property Value As Object
            Get
                Dim result As Object = Nothing
                _values.TryGetValue((_row, _column), result)
                Return result
            End Get
            Set(ByVal value As Object)
                _values((_row, _column)) = value
            End Set
        End Property
    End Class
End Namespace
