<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test works on a database of its own, created from the shipped schema in a new folder.
Module TestDatabase

    ''' <summary>
    ''' Points the process-wide DataDirectory at a new GUID-named folder. Since all tests share that
    ''' setting, the assembly turns off parallel tests.
    ''' </summary>
    Public Sub NewDatabase()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "specimen-tests", Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
    End Sub

    ''' <summary>
    ''' Runs one query on its own connection, binding the values in order, and returns the first
    ''' column of the first row. SQLite integers come back as Long.
    ''' </summary>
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

' Closes the message boxes the code under test shows, keeping their texts.
Public Class MessageBoxes
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private WithEvents timer As New Timer With {.Interval = 50, .Enabled = True}

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        ' OpenForms is copied first, because closing a box inside the loop changes that
        ' collection.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name.Contains("MessageBox") Then
                ' Keeps the title and the body, reading the body from the box's non-public
                ' msgbox_text field.
                Texts.Add(f.Text & " " & CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
