' Opens an existing workbook in a hidden Excel instance, calls one late-bound method on a chosen
' sheet with named arguments, then closes the workbook without saving and quits Excel. Set
' FilePath, SheetIndex and SheetText before calling UpdateWorkbook; SheetText may be rewritten
' from the call's second argument.
Imports Microsoft.VisualBasic.CompilerServices
Imports Excel = Microsoft.Office.Interop.Excel

Public NotInheritable Class ExcelWorkbookWriter

    Public FilePath As String = String.Empty
    Public SheetIndex As Integer = 1
    Public SheetText As String = String.Empty

    Public Sub UpdateWorkbook()
        Dim xlApp As Excel.Application = Nothing
        Dim book As Excel.Workbook
        Dim books As Excel.Workbooks = Nothing
        book = Nothing
        Dim sheet As Object
        Try
            Try
                xlApp = New Excel.Application()
            Catch ex As Exception
                ' Any startup failure is replaced by a message from the string table, and the
                ' original exception is not attached to it.
                Throw New Exception(StringTable.GetString(1992080487))
            End Try
            ' Dir returns an empty string when no file matches, so a missing workbook fails here
            ' before Excel tries to open it.
            If Dir(FilePath, FileAttribute.Normal) = String.Empty Then
                Throw New Exception(StringTable.GetString(1992080602) & FilePath)
            End If
            xlApp.WindowState = Excel.XlWindowState.xlMinimized
            xlApp.Visible = False
            ' Keeping Excel hidden with alerts off means opening and closing never wait on a
            ' dialog.
            xlApp.DisplayAlerts = False
            books = xlApp.Workbooks
            book = books.Open(FilePath)
            ' Sheets is 1-based, so the default of 1 selects the first sheet.
            sheet = book.Sheets(SheetIndex)
            If SheetText <> String.Empty Then
                Dim args As Object() = New Object() {1, SheetText, True}
                Dim argNames As String() = New String() {StringTable.GetString(1992080536), StringTable.GetString(1992080555), StringTable.GetString(1992080575)}
                Dim copyBack As Boolean() = New Boolean() {False, True, False}
                ' The True copyBack entry for the second argument lets the binder report whether
                ' it wrote that argument back, which decides whether SheetText is replaced.
                NewLateBinding.LateCall(sheet, Nothing, StringTable.GetString(1992080527), args, argNames, Nothing, copyBack, True)
                If copyBack(1) Then
                    SheetText = CStr(args(1))
                End If
            Else
                Dim args As Object() = New Object() {1, True}
                Dim argNames As String() = New String() {StringTable.GetString(1992080536), StringTable.GetString(1992080575)}
                NewLateBinding.LateCall(sheet, Nothing, StringTable.GetString(1992080527), args, argNames, Nothing, Nothing, True)
            End If
            sheet = Nothing
            ' Together with Close(False) below, any changes are discarded, so nothing is written
            ' to FilePath.
            book.Saved = True
        Catch ex As Exception
            Throw ex
        Finally
            ' Objects are released in reverse order of acquisition so the Excel process can exit,
            ' and GC.Collect then frees wrappers held only by the dropped sheet reference.
            If Not IsNothing(book) Then
                book.Close(False)
                System.Runtime.InteropServices.Marshal.ReleaseComObject(book)
                book = Nothing
            End If
            If Not IsNothing(books) Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(books)
                books = Nothing
            End If
            If Not IsNothing(xlApp) Then
                xlApp.Quit()
                System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
                xlApp = Nothing
            End If
            GC.Collect()
        End Try
    End Sub
End Class
