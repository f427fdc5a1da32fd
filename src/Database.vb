' The program's SQLite database (it stands in for the desktop database file the program was written
' for). The file named by My.Settings.DatabaseFile is created from the shipped Schema.sql when absent.
Module Database

    ' The database file: in the folder the application domain names as DataDirectory, else beside the program.
    Public ReadOnly Property FilePath() As String
        Get
            Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
            Return IO.Path.Combine(folder, My.Settings.DatabaseFile)
        End Get
    End Property

    Public Function NewConnection() As SqliteConnection
        Dim absent As Boolean = Not IO.File.Exists(FilePath)
        Dim cn As New SqliteConnection("Data Source=" & FilePath)
        If absent Then
            Dim schema As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema.sql"))
            cn.Open()
            Using cmd As New SqliteCommand(schema, cn)
                cmd.ExecuteNonQuery()
            End Using
            cn.Close()
        End If
        Return cn
    End Function

    ' Runs one or more SQL statements on the database file; values go in as ? parameters.
    Public Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using cn As SqliteConnection = NewConnection(), cmd As New SqliteCommand(sql, cn)
            For Each v As Object In values
                cmd.Parameters.Add(New SqliteParameter With {.Value = v})
            Next
            cn.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

End Module
