' TableAdapters of SpecimenDataSet on SQLite (Mono.Data.Sqlite). Each one fills its typed table from
' its select and writes the table's changes back by its key columns.
Namespace SpecimenDataSetTableAdapters

    ''' <summary>
    ''' Both SqliteTableAdapter and Mラベル定義TableAdapter call Build, so every writable table gets its
    ''' INSERT, UPDATE and DELETE generated the same way.
    ''' </summary>
    Friend Module AdapterBuilder

        ' Builds the adapter for a table: the select as given; insert, update and delete over the
        ' table's writable columns with ? parameters in column order, the key columns in the WHERE.
        ' A table with no key (MControl's single row) is updated whole and not deleted from.
        Friend Function Build(ByVal table As DataTable, ByVal selectSql As String, ByVal keys() As String) As SqliteDataAdapter
            ' Each adapter has its own connection, and every command built here shares it; Fill
            ' and Update open it when it is closed and close it again afterwards.
            Dim cn As SqliteConnection = Database.NewConnection()
            Dim adapter As New SqliteDataAdapter(New SqliteCommand(selectSql, cn))
            ' Result columns that the typed table does not define are skipped rather than added,
            ' so filling never changes the typed schema.
            adapter.MissingSchemaAction = MissingSchemaAction.Ignore
            ' The views pass Nothing and get a select-only adapter, with no command for Update to
            ' run on changed rows.
            If keys Is Nothing Then Return adapter
            Dim cols As New List(Of String)
            ' Read-only columns of the typed table are left out of INSERT and UPDATE, so their
            ' values are never written back.
            For Each c As DataColumn In table.Columns
                If Not c.ReadOnly Then cols.Add(c.ColumnName)
            Next
            ' Keys {"分類CD", "属CD"} give " WHERE [分類CD] = ? AND [属CD] = ?"; an empty key list gives
            ' "", so MControl's UPDATE has no WHERE.
            Dim where As String = If(keys.Length = 0, "", " WHERE " & String.Join(" AND ", keys.Select(Function(k) "[" & k & "] = ?")))
            ' With columns a and b this is "INSERT INTO [T] ([a], [b]) VALUES (?, ?)"; the ?
            ' markers are positional, so parameter order must follow column order.
            adapter.InsertCommand = New SqliteCommand("INSERT INTO [" & table.TableName & "] ([" & String.Join("], [", cols) & "]) VALUES (" & String.Join(", ", cols.Select(Function(c) "?")) & ")", cn)
            adapter.UpdateCommand = New SqliteCommand("UPDATE [" & table.TableName & "] SET " & String.Join(", ", cols.Select(Function(c) "[" & c & "] = ?")) & where, cn)
            ' These parameters are added in the same order as cols, matching the markers of VALUES
            ' and SET, and each takes its row's current value.
            For Each c As String In cols
                adapter.InsertCommand.Parameters.Add(New SqliteParameter With {.SourceColumn = c})
                adapter.UpdateCommand.Parameters.Add(New SqliteParameter With {.SourceColumn = c})
            Next
            ' With no keys, DeleteCommand stays Nothing, and deleted MControl rows have no command
            ' to run.
            If keys.Length > 0 Then adapter.DeleteCommand = New SqliteCommand("DELETE FROM [" & table.TableName & "]" & where, cn)
            ' Key parameters come after the SET ones to match the WHERE markers, and read the
            ' Original version so a row whose key was edited still finds its stored row; with no
            ' keys this loop does not run, so the Nothing DeleteCommand is never touched.
            For Each k As String In keys
                adapter.UpdateCommand.Parameters.Add(New SqliteParameter With {.SourceColumn = k, .SourceVersion = DataRowVersion.Original})
                adapter.DeleteCommand.Parameters.Add(New SqliteParameter With {.SourceColumn = k, .SourceVersion = DataRowVersion.Original})
            Next
            Return adapter
        End Function
    End Module

    ''' <summary>
    ''' The New constraint lets Adapter create an empty TTable, which serves only for its name and
    ''' columns.
    ''' </summary>
    Public Class SqliteTableAdapter(Of TTable As {DataTable, New})
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly selectSql As String
        Private ReadOnly keys() As String
        ''' <summary>
        ''' Built on the first use of Adapter and reused after that, together with its connection.
        ''' </summary>
        Private _adapter As SqliteDataAdapter

        ''' <summary>
        ''' When False, Fill adds to the rows already in the table instead of replacing them.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(ByVal selectSql As String, ByVal keys() As String)
            Me.selectSql = selectSql
            Me.keys = keys
        End Sub

        Friend ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If _adapter Is Nothing Then _adapter = AdapterBuilder.Build(New TTable, selectSql, keys)
                Return _adapter
            End Get
        End Property

        Public ReadOnly Property Connection() As SqliteConnection
            Get
                Return Adapter.SelectCommand.Connection
            End Get
        End Property

        Public Overridable Function Fill(ByVal dataTable As TTable) As Integer
            ' The table's other rows go first, so after Fill it holds only what the select
            ' returned.
            If ClearBeforeFill Then dataTable.Clear()
            Return Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Each changed row runs the insert, update or delete that matches its RowState, and the
        ''' result is the number of rows affected.
        ''' </summary>
        Public Overridable Function Update(ByVal dataTable As TTable) As Integer
            Return Adapter.Update(dataTable)
        End Function
    End Class

    Public Class D化石リストTableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.D化石リストDataTable)
        Public Sub New()
            MyBase.New("SELECT * FROM D化石リスト", {"整理番号"})
        End Sub
    End Class

    Public Class M分類TableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.M分類DataTable)
        Public Sub New()
            ' 表示名 repeats 分類名 under the name the display columns use.
            MyBase.New("SELECT *, 分類名 AS 表示名 FROM M分類", {"分類CD"})
        End Sub
    End Class

    Public Class M属名TableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.M属名DataTable)
        Public Sub New()
            ' IFNULL is needed because NULL || text is NULL in SQLite: 'Olenellus' with no 日本語表記
            ' gives 'Olenellus ' rather than NULL.
            MyBase.New("SELECT *, 学名 || ' ' || IFNULL(日本語表記, '') AS 表示名 FROM M属名 ORDER BY 分類CD, 属CD", {"分類CD", "属CD"})
        End Sub
    End Class

    Public Class M種名TableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.M種名DataTable)
        Public Sub New()
            MyBase.New("SELECT *, 学名 || ' ' || IFNULL(日本語表記, '') AS 表示名 FROM M種名 ORDER BY 分類CD, 属CD, 種CD", {"分類CD", "属CD", "種CD"})
        End Sub
    End Class

    Public Class M産地TableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.M産地DataTable)
        Public Sub New()
            MyBase.New("SELECT * FROM M産地", {"産地コード"})
        End Sub
    End Class

    Public Class M所在地TableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.M所在地DataTable)
        Public Sub New()
            MyBase.New("SELECT * FROM M所在地", {"所在地CD"})
        End Sub
    End Class

    Public Class M時代区分TableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.M時代区分DataTable)
        Public Sub New()
            MyBase.New("SELECT * FROM M時代区分", {"時代区分CD"})
        End Sub
    End Class

    Public Class M自治体TableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.M自治体DataTable)
        Public Sub New()
            MyBase.New("SELECT * FROM M自治体", {"自治体CD"})
        End Sub
    End Class

    Public Class M印字項目TableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.M印字項目DataTable)
        Public Sub New()
            MyBase.New("SELECT * FROM M印字項目 ORDER BY 表示順", {"ID"})
        End Sub
    End Class

    Public Class MControlTableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.MControlDataTable)
        Public Sub New()
            ' An empty key array, unlike Nothing, still builds INSERT and UPDATE, with an UPDATE
            ' that rewrites every row.
            MyBase.New("SELECT * FROM MControl", New String() {})
        End Sub
    End Class

    ' The views: filled only.
    Public Class Q標本抽出TableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.Q標本抽出DataTable)
        Public Sub New()
            ' Nothing as keys makes this adapter select-only.
            MyBase.New("SELECT * FROM Q標本抽出 ORDER BY 整理番号", Nothing)
        End Sub
    End Class

    Public Class Q標本サムネイルTableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.Q標本サムネイルDataTable)
        Public Sub New()
            MyBase.New("SELECT * FROM Q標本サムネイル ORDER BY 整理番号", Nothing)
        End Sub
    End Class

    Public Class Qテキスト出力TableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.Qテキスト出力DataTable)
        Public Sub New()
            MyBase.New("SELECT * FROM Qテキスト出力 ORDER BY 整理番号", Nothing)
        End Sub
    End Class

    Public Class Q時代分類クロスデータTableAdapter
        Inherits SqliteTableAdapter(Of SpecimenDataSet.Q時代分類クロスデータDataTable)
        Public Sub New()
            MyBase.New("SELECT * FROM Q時代分類クロスデータ", Nothing)
        End Sub
    End Class

    Partial Public Class Mラベル定義TableAdapter

        Private _adapter As SqliteDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                ' Built the same way as the generic adapters, keyed by ラベル名.
                If _adapter Is Nothing Then _adapter = AdapterBuilder.Build(New SpecimenDataSet.Mラベル定義DataTable, "SELECT * FROM Mラベル定義", {"ラベル名"})
                Return _adapter
            End Get
        End Property

        Public ReadOnly Property Connection() As SqliteConnection
            Get
                Return Adapter.SelectCommand.Connection
            End Get
        End Property

        Public Overridable Function Fill(ByVal dataTable As SpecimenDataSet.Mラベル定義DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return Adapter.Fill(dataTable)
        End Function

        Public Overridable Function Update(ByVal dataTable As SpecimenDataSet.Mラベル定義DataTable) As Integer
            Return Adapter.Update(dataTable)
        End Function
    End Class

End Namespace
