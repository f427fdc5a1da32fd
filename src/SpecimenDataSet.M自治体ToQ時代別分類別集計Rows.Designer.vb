Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M自治体Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is自治体名Null() As Boolean
            Return Me.IsNull(Me.tableM自治体.自治体名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set自治体名Null()
            Me(Me.tableM自治体.自治体名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class M種名Row
        Inherits Global.System.Data.DataRow
        
        Private tableM種名 As M種名DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM種名 = CType(Me.Table,M種名DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Return CType(Me(Me.tableM種名.分類CDColumn),Integer)
            End Get
            Set
                Me(Me.tableM種名.分類CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属CD() As Short
            Get
                Return CType(Me(Me.tableM種名.属CDColumn),Short)
            End Get
            Set
                Me(Me.tableM種名.属CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種CD() As Short
            Get
                Return CType(Me(Me.tableM種名.種CDColumn),Short)
            End Get
            Set
                Me(Me.tableM種名.種CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableM種名.学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M種名' にある列 '学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM種名.学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableM種名.日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M種名' にある列 '日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM種名.日本語表記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 和名() As String
            Get
                Try 
                    Return CType(Me(Me.tableM種名.和名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M種名' にある列 '和名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM種名.和名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種解説() As String
            Get
                Try 
                    Return CType(Me(Me.tableM種名.種解説Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M種名' にある列 '種解説' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM種名.種解説Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 命名者() As String
            Get
                Try 
                    Return CType(Me(Me.tableM種名.命名者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M種名' にある列 '命名者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM種名.命名者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 表示名() As String
            Get
                Try 
                    Return CType(Me(Me.tableM種名.表示名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M種名' にある列 '表示名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM種名.表示名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is学名Null() As Boolean
            Return Me.IsNull(Me.tableM種名.学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set学名Null()
            Me(Me.tableM種名.学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableM種名.日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set日本語表記Null()
            Me(Me.tableM種名.日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is和名Null() As Boolean
            Return Me.IsNull(Me.tableM種名.和名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set和名Null()
            Me(Me.tableM種名.和名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種解説Null() As Boolean
            Return Me.IsNull(Me.tableM種名.種解説Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種解説Null()
            Me(Me.tableM種名.種解説Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is命名者Null() As Boolean
            Return Me.IsNull(Me.tableM種名.命名者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set命名者Null()
            Me(Me.tableM種名.命名者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示名Null() As Boolean
            Return Me.IsNull(Me.tableM種名.表示名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示名Null()
            Me(Me.tableM種名.表示名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class M所在地Row
        Inherits Global.System.Data.DataRow
        
        Private tableM所在地 As M所在地DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM所在地 = CType(Me.Table,M所在地DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 所在地CD() As Short
            Get
                Return CType(Me(Me.tableM所在地.所在地CDColumn),Short)
            End Get
            Set
                Me(Me.tableM所在地.所在地CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 所在地名() As String
            Get
                Try 
                    Return CType(Me(Me.tableM所在地.所在地名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M所在地' にある列 '所在地名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM所在地.所在地名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is所在地名Null() As Boolean
            Return Me.IsNull(Me.tableM所在地.所在地名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set所在地名Null()
            Me(Me.tableM所在地.所在地名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class M属名Row
        Inherits Global.System.Data.DataRow
        
        Private tableM属名 As M属名DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM属名 = CType(Me.Table,M属名DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Return CType(Me(Me.tableM属名.分類CDColumn),Integer)
            End Get
            Set
                Me(Me.tableM属名.分類CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属CD() As Short
            Get
                Return CType(Me(Me.tableM属名.属CDColumn),Short)
            End Get
            Set
                Me(Me.tableM属名.属CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableM属名.学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M属名' にある列 '学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM属名.学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableM属名.日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M属名' にある列 '日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM属名.日本語表記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属解説() As String
            Get
                Try 
                    Return CType(Me(Me.tableM属名.属解説Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M属名' にある列 '属解説' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM属名.属解説Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上位分類学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableM属名.上位分類学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M属名' にある列 '上位分類学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM属名.上位分類学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上位分類和名() As String
            Get
                Try 
                    Return CType(Me(Me.tableM属名.上位分類和名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M属名' にある列 '上位分類和名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM属名.上位分類和名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 表示名() As String
            Get
                Try 
                    Return CType(Me(Me.tableM属名.表示名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M属名' にある列 '表示名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM属名.表示名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is学名Null() As Boolean
            Return Me.IsNull(Me.tableM属名.学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set学名Null()
            Me(Me.tableM属名.学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableM属名.日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set日本語表記Null()
            Me(Me.tableM属名.日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属解説Null() As Boolean
            Return Me.IsNull(Me.tableM属名.属解説Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属解説Null()
            Me(Me.tableM属名.属解説Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上位分類学名Null() As Boolean
            Return Me.IsNull(Me.tableM属名.上位分類学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上位分類学名Null()
            Me(Me.tableM属名.上位分類学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上位分類和名Null() As Boolean
            Return Me.IsNull(Me.tableM属名.上位分類和名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上位分類和名Null()
            Me(Me.tableM属名.上位分類和名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示名Null() As Boolean
            Return Me.IsNull(Me.tableM属名.表示名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示名Null()
            Me(Me.tableM属名.表示名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class M分類Row
        Inherits Global.System.Data.DataRow
        
        Private tableM分類 As M分類DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM分類 = CType(Me.Table,M分類DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Return CType(Me(Me.tableM分類.分類CDColumn),Integer)
            End Get
            Set
                Me(Me.tableM分類.分類CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me.tableM分類.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M分類' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM分類.分類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類学的位置() As String
            Get
                Try 
                    Return CType(Me(Me.tableM分類.分類学的位置Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M分類' にある列 '分類学的位置' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM分類.分類学的位置Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableM分類.学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M分類' にある列 '学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM分類.学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 表示名() As String
            Get
                Try 
                    Return CType(Me(Me.tableM分類.表示名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M分類' にある列 '表示名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM分類.表示名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableM分類.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類名Null()
            Me(Me.tableM分類.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類学的位置Null() As Boolean
            Return Me.IsNull(Me.tableM分類.分類学的位置Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類学的位置Null()
            Me(Me.tableM分類.分類学的位置Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is学名Null() As Boolean
            Return Me.IsNull(Me.tableM分類.学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set学名Null()
            Me(Me.tableM分類.学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示名Null() As Boolean
            Return Me.IsNull(Me.tableM分類.表示名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示名Null()
            Me(Me.tableM分類.表示名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Q印字項目Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ印字項目 As Q印字項目DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ印字項目 = CType(Me.Table,Q印字項目DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Short
            Get
                Return CType(Me(Me.tableQ印字項目.IDColumn),Short)
            End Get
            Set
                Me(Me.tableQ印字項目.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ印字項目.項目名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q印字項目' にある列 '項目名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ印字項目.項目名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目名Null() As Boolean
            Return Me.IsNull(Me.tableQ印字項目.項目名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目名Null()
            Me(Me.tableQ印字項目.項目名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Q時代分類クロスデータRow
        Inherits Global.System.Data.DataRow
        
        Private tableQ時代分類クロスデータ As Q時代分類クロスデータDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ時代分類クロスデータ = CType(Me.Table,Q時代分類クロスデータDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ時代分類クロスデータ.分類CDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q時代分類クロスデータ' にある列 '分類CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ時代分類クロスデータ.分類CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ時代分類クロスデータ.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q時代分類クロスデータ' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ時代分類クロスデータ.分類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代区分CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ時代分類クロスデータ.時代区分CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q時代分類クロスデータ' にある列 '時代区分CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ時代分類クロスデータ.時代区分CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ時代分類クロスデータ.時代名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q時代分類クロスデータ' にある列 '時代名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ時代分類クロスデータ.時代名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 整理番号のｶｳﾝﾄ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ時代分類クロスデータ.整理番号のｶｳﾝﾄColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q時代分類クロスデータ' にある列 '整理番号のｶｳﾝﾄ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ時代分類クロスデータ.整理番号のｶｳﾝﾄColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類CDNull() As Boolean
            Return Me.IsNull(Me.tableQ時代分類クロスデータ.分類CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類CDNull()
            Me(Me.tableQ時代分類クロスデータ.分類CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableQ時代分類クロスデータ.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類名Null()
            Me(Me.tableQ時代分類クロスデータ.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代区分CDNull() As Boolean
            Return Me.IsNull(Me.tableQ時代分類クロスデータ.時代区分CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代区分CDNull()
            Me(Me.tableQ時代分類クロスデータ.時代区分CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代名称Null() As Boolean
            Return Me.IsNull(Me.tableQ時代分類クロスデータ.時代名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代名称Null()
            Me(Me.tableQ時代分類クロスデータ.時代名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is整理番号のｶｳﾝﾄNull() As Boolean
            Return Me.IsNull(Me.tableQ時代分類クロスデータ.整理番号のｶｳﾝﾄColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set整理番号のｶｳﾝﾄNull()
            Me(Me.tableQ時代分類クロスデータ.整理番号のｶｳﾝﾄColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Q時代別分類別集計Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ時代別分類別集計 As Q時代別分類別集計DataTable
        
    End Class
    
End Class
