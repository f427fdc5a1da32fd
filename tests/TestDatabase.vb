<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test works on a database of its own, created from the shipped schema in a new folder.
Module TestDatabase

    Public Sub NewDatabase()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "specimen-tests", Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
    End Sub

    Public Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using cn As SqliteConnection = Database.NewConnection(), cmd As New SqliteCommand(sql, cn)
            For Each v As Object In values
                cmd.Parameters.Add(New SqliteParameter With {.Value = v})
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

End Module
