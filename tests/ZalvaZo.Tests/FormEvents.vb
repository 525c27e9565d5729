Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Raises events the way the program's controls do, for forms that are not shown.
''' </summary>
Public Module FormEvents

    ' Runs a control's protected On<Event> method, which runs every handler joined to the event.
    Public Sub Raise(ByVal target As Object, ByVal onMethod As String, ByVal args As EventArgs)
        Dim method As MethodInfo = Nothing
        Dim type As Type = target.GetType()
        Do While method Is Nothing AndAlso type IsNot Nothing
            method = type.GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.DeclaredOnly) _
                .FirstOrDefault(Function(m) m.Name = onMethod AndAlso m.GetParameters().Length = 1 AndAlso m.GetParameters()(0).ParameterType.IsInstanceOfType(args))
            type = type.BaseType
        Loop
        method.Invoke(target, New Object() {args})
    End Sub

    ' Runs the action; each form of type T that opens meanwhile (by Show or ShowDialog) is handed
    ' to inspect and then closed. Returns how many opened.
    Public Function WhileFormsOpen(Of T As Form)(ByVal action As Action, Optional ByVal inspect As Action(Of T) = Nothing) As Integer
        Dim seen As New List(Of Form)
        Dim timer As New Timer()
        timer.Interval = 50
        AddHandler timer.Tick, Sub()
                                   For Each f As T In Application.OpenForms.OfType(Of T)().ToList()
                                       If Not seen.Contains(f) Then
                                           seen.Add(f)
                                           If inspect IsNot Nothing Then inspect(f)
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
            timer.Stop()
            For Each f As T In Application.OpenForms.OfType(Of T)().ToList()
                If Not seen.Contains(f) Then
                    seen.Add(f)
                    If inspect IsNot Nothing Then inspect(f)
                    f.Close()
                End If
            Next
        Finally
            timer.Dispose()
        End Try
        Return seen.Count
    End Function
End Module
