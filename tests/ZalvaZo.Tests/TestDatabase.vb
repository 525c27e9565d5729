Imports System.Data.Common

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A database made from src/GarvetecDatas.sql in a temporary folder, which the program reaches
''' through its own connection setting (|DataDirectory| points at the folder while it lives).
''' </summary>
Public NotInheritable Class TestDatabase
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "zalvazo-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        File.Create(Path.Combine(Folder, "GarvetecDatas.mdb")).Close()
        Dim schema As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GarvetecDatas.sql"))
        ' The stand-in's OleDbConnection, built by an adapter from the program's connection setting.
        Using connection As DbConnection = New ZalvaZo.Dgv1TableAdapter().GetConnection()
            connection.Open()
            For Each statement As String In schema.Split(";"c)
                If statement.Trim() <> "" Then
                    Using command As DbCommand = connection.CreateCommand()
                        command.CommandText = statement
                        command.ExecuteNonQuery()
                    End Using
                End If
            Next
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Directory.Delete(Folder, True)
    End Sub
End Class
