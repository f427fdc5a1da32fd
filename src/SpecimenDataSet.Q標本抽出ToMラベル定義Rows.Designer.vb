Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q標本抽出Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set地層Null()
            Me(Me.tableQ標本抽出.地層Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地住所Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.産地住所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地住所Null()
            Me(Me.tableQ標本抽出.産地住所Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類名Null()
            Me(Me.tableQ標本抽出.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM属名_学名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.M属名_学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM属名_学名Null()
            Me(Me.tableQ標本抽出.M属名_学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM属名_日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.M属名_日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM属名_日本語表記Null()
            Me(Me.tableQ標本抽出.M属名_日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上位分類学名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.上位分類学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上位分類学名Null()
            Me(Me.tableQ標本抽出.上位分類学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上位分類和名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.上位分類和名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上位分類和名Null()
            Me(Me.tableQ標本抽出.上位分類和名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM種名_学名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.M種名_学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM種名_学名Null()
            Me(Me.tableQ標本抽出.M種名_学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM種名_日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.M種名_日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM種名_日本語表記Null()
            Me(Me.tableQ標本抽出.M種名_日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is和名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.和名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set和名Null()
            Me(Me.tableQ標本抽出.和名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is命名者Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.命名者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set命名者Null()
            Me(Me.tableQ標本抽出.命名者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is採取者Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.採取者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set採取者Null()
            Me(Me.tableQ標本抽出.採取者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択マーク1Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.選択マーク1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択マーク1Null()
            Me(Me.tableQ標本抽出.選択マーク1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択マーク2Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.選択マーク2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択マーク2Null()
            Me(Me.tableQ標本抽出.選択マーク2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択マーク3Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.選択マーク3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択マーク3Null()
            Me(Me.tableQ標本抽出.選択マーク3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class _Q分類_時代Row
        Inherits Global.System.Data.DataRow
        
        Private _tableQ分類_時代 As _Q分類_時代DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableQ分類_時代 = CType(Me.Table,_Q分類_時代DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Try 
                    Return CType(Me(Me._tableQ分類_時代.分類CDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q分類×時代' にある列 '分類CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableQ分類_時代.分類CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me._tableQ分類_時代.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q分類×時代' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableQ分類_時代.分類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代区分CD() As Short
            Get
                Try 
                    Return CType(Me(Me._tableQ分類_時代.時代区分CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q分類×時代' にある列 '時代区分CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableQ分類_時代.時代区分CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代名称() As String
            Get
                Try 
                    Return CType(Me(Me._tableQ分類_時代.時代名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q分類×時代' にある列 '時代名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tableQ分類_時代.時代名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類CDNull() As Boolean
            Return Me.IsNull(Me._tableQ分類_時代.分類CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類CDNull()
            Me(Me._tableQ分類_時代.分類CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me._tableQ分類_時代.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類名Null()
            Me(Me._tableQ分類_時代.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代区分CDNull() As Boolean
            Return Me.IsNull(Me._tableQ分類_時代.時代区分CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代区分CDNull()
            Me(Me._tableQ分類_時代.時代区分CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代名称Null() As Boolean
            Return Me.IsNull(Me._tableQ分類_時代.時代名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代名称Null()
            Me(Me._tableQ分類_時代.時代名称Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Q分類別標本数Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ分類別標本数 As Q分類別標本数DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ分類別標本数 = CType(Me.Table,Q分類別標本数DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ分類別標本数.分類CDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q分類別標本数' にある列 '分類CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ分類別標本数.分類CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ分類別標本数.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q分類別標本数' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ分類別標本数.分類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 標本数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ分類別標本数.標本数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q分類別標本数' にある列 '標本数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ分類別標本数.標本数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類CDNull() As Boolean
            Return Me.IsNull(Me.tableQ分類別標本数.分類CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類CDNull()
            Me(Me.tableQ分類別標本数.分類CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableQ分類別標本数.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類名Null()
            Me(Me.tableQ分類別標本数.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is標本数Null() As Boolean
            Return Me.IsNull(Me.tableQ分類別標本数.標本数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set標本数Null()
            Me(Me.tableQ分類別標本数.標本数Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Mラベル定義Row
        Inherits Global.System.Data.DataRow
        
        Private tableMラベル定義 As Mラベル定義DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMラベル定義 = CType(Me.Table,Mラベル定義DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ラベル名() As String
            Get
                Return CType(Me(Me.tableMラベル定義.ラベル名Column),String)
            End Get
            Set
                Me(Me.tableMラベル定義.ラベル名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 用紙() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.用紙Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '用紙' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.用紙Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 用紙向き() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.用紙向きColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '用紙向き' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.用紙向きColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ラベル列数() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.ラベル列数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'ラベル列数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.ラベル列数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ラベル段数() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.ラベル段数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'ラベル段数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.ラベル段数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ラベル行数() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.ラベル行数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'ラベル行数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.ラベル行数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 見出し幅() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.見出し幅Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '見出し幅' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.見出し幅Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 罫線外枠() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.罫線外枠Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '罫線外枠' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.罫線外枠Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 罫線縦区切り() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.罫線縦区切りColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '罫線縦区切り' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.罫線縦区切りColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 罫線行区切り() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.罫線行区切りColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '罫線行区切り' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.罫線行区切りColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 左マージン() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.左マージンColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '左マージン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.左マージンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上マージン() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.上マージンColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '上マージン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.上マージンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ラベル幅() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.ラベル幅Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'ラベル幅' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.ラベル幅Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ラベル高() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.ラベル高Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'ラベル高' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.ラベル高Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ラベル間隔横() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.ラベル間隔横Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'ラベル間隔横' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.ラベル間隔横Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ラベル間隔縦() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.ラベル間隔縦Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'ラベル間隔縦' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.ラベル間隔縦Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 見出し1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.見出し1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '見出し1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.見出し1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 見出し2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.見出し2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '見出し2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.見出し2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 見出し3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.見出し3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '見出し3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.見出し3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 見出し4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.見出し4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '見出し4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.見出し4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 見出し5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.見出し5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '見出し5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.見出し5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 見出し6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.見出し6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '見出し6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.見出し6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 見出し7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.見出し7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '見出し7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.見出し7Column) = value
            End Set
        End Property
        
    End Class
    
End Class
