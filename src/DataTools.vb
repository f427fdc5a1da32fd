' The ﾂｰﾙ menu's work on the database file and its data: text export, backup, restore, optimize and
' migration from an older data file. The menu handlers (MainForm.Tools.vb) call these after their dialogs.
Module DataTools

    ' The tables a migration brings over: the specimens and the masters they refer to.
    Private ReadOnly MigratedTables() As String = {"M分類", "M属名", "M種名", "M所在地", "M時代区分", "M自治体", "M産地", "D化石リスト"}

    ' Writes Qテキスト出力's rows to the file, tab separated, after a line of its column names.
    ' Dates are written as yyyy/MM/dd; tabs and line breaks inside a value become spaces. Returns the rows written.
    Friend Function ExportText(ByVal file As String) As Integer
        Dim table As New SpecimenDataSet.Qテキスト出力DataTable
        Using adapter As New SpecimenDataSetTableAdapters.Qテキスト出力TableAdapter
            adapter.Fill(table)
        End Using
        Dim lines As New List(Of String)
        lines.Add(String.Join(vbTab, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
        For Each row As DataRow In table.Rows
            lines.Add(String.Join(vbTab, row.ItemArray.Select(AddressOf ExportValue)))
        Next
        IO.File.WriteAllLines(file, lines, Text.Encoding.UTF8)
        Return table.Rows.Count
    End Function

    Private Function ExportValue(ByVal value As Object) As String
        If TypeOf value Is Date Then Return CDate(value).ToString("yyyy/MM/dd")
        Return value.ToString().Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ")
    End Function

    ' Copies the database file to the file the user named.
    Friend Sub BackupDatabase(ByVal file As String)
        If SameFile(file, Database.FilePath) Then Throw New IO.IOException("バックアップ先に使用中のデータベースは指定できません。")
        IO.File.Copy(Database.FilePath, file, True)
    End Sub

    ' Copies a backup over the database file. A file that is not a database of this program is refused
    ' and the database is left as it was.
    Friend Sub RestoreDatabase(ByVal file As String)
        If SameFile(file, Database.FilePath) Then Exit Sub
        If Not IsDataFile(file) Then Throw New IO.InvalidDataException("選んだファイルは標本データのバックアップではありません。")
        IO.File.Copy(file, Database.FilePath, True)
    End Sub

    ' Compacts the database file (SQLite VACUUM); the data stays as it is.
    Friend Sub OptimizeDatabase()
        Database.Execute("VACUUM")
    End Sub

    ' Brings the specimens and masters of an older data file into the database. Rows whose key is already
    ' here are kept as they are (the data here is the newer), the others are added; columns the older file
    ' lacks take their defaults. All or nothing. Returns the number of rows added.
    Friend Function MigrateOldData(ByVal file As String) As Integer
        If Not IsDataFile(file) Then Throw New IO.InvalidDataException("選んだファイルは旧版の標本データではありません。")
        Dim added As Integer = 0
        Using cn As SqliteConnection = Database.NewConnection()
            cn.Open()
            Using attach As New SqliteCommand("ATTACH DATABASE ? AS old", cn)
                attach.Parameters.Add(New SqliteParameter With {.Value = file})
                attach.ExecuteNonQuery()
            End Using
            Using tx As SqliteTransaction = cn.BeginTransaction()
                For Each table As String In MigratedTables
                    Dim oldColumns As List(Of String) = ColumnNames(cn, "old", table)
                    If oldColumns.Count = 0 Then Continue For
                    Dim columns As String = "[" & String.Join("], [", ColumnNames(cn, "main", table).Where(Function(c) oldColumns.Contains(c))) & "]"
                    Using cmd As New SqliteCommand("INSERT OR IGNORE INTO main.[" & table & "] (" & columns & ") SELECT " & columns & " FROM old.[" & table & "]", cn, tx)
                        added += cmd.ExecuteNonQuery()
                    End Using
                Next
                tx.Commit()
            End Using
            Using detach As New SqliteCommand("DETACH DATABASE old", cn)
                detach.ExecuteNonQuery()
            End Using
        End Using
        Return added
    End Function

    ' The column names of a table in the main or an attached database (none when the table is absent).
    Private Function ColumnNames(ByVal cn As SqliteConnection, ByVal schema As String, ByVal table As String) As List(Of String)
        Dim names As New List(Of String)
        Using cmd As New SqliteCommand("PRAGMA " & schema & ".table_info([" & table & "])", cn), reader As SqliteDataReader = cmd.ExecuteReader()
            While reader.Read()
                names.Add(reader.GetString(1))
            End While
        End Using
        Return names
    End Function

    ' Whether the file is an SQLite database with this program's specimen and control tables.
    Private Function IsDataFile(ByVal file As String) As Boolean
        If Not IO.File.Exists(file) Then Return False
        Try
            Using cn As New SqliteConnection("Data Source=" & file & ";Read Only=True;FailIfMissing=True"),
                  cmd As New SqliteCommand("SELECT COUNT(*) FROM sqlite_master WHERE type = 'table' AND name IN (?, ?)", cn)
                cmd.Parameters.Add(New SqliteParameter With {.Value = "D化石リスト"})
                cmd.Parameters.Add(New SqliteParameter With {.Value = "MControl"})
                cn.Open()
                Return CLng(cmd.ExecuteScalar()) = 2
            End Using
        Catch ex As SqliteException
            Return False
        End Try
    End Function

    Private Function SameFile(ByVal a As String, ByVal b As String) As Boolean
        Return String.Equals(IO.Path.GetFullPath(a), IO.Path.GetFullPath(b), StringComparison.OrdinalIgnoreCase)
    End Function

End Module
