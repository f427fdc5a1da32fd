Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q図鑑2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 所在地名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.所在地名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '所在地名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.所在地名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.時代名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '時代名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.時代名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.産地名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '産地名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.産地名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.時代区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '時代区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.時代区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.時代Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '時代' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.時代Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 地層() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.地層Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '地層' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.地層Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 解説() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.解説Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '解説' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.解説Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種解説() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.種解説Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '種解説' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.種解説Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is整理番号Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.整理番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set整理番号Null()
            Me(Me.tableQ図鑑2.整理番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類CDNull() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.分類CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類CDNull()
            Me(Me.tableQ図鑑2.分類CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属CDNull() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.属CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属CDNull()
            Me(Me.tableQ図鑑2.属CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種CDNull() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.種CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種CDNull()
            Me(Me.tableQ図鑑2.種CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is採取日Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.採取日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set採取日Null()
            Me(Me.tableQ図鑑2.採取日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地CDNull() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.産地CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地CDNull()
            Me(Me.tableQ図鑑2.産地CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産出場所詳細Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.産出場所詳細Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産出場所詳細Null()
            Me(Me.tableQ図鑑2.産出場所詳細Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大きさNull() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.大きさColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大きさNull()
            Me(Me.tableQ図鑑2.大きさColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産状特徴Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.産状特徴Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産状特徴Null()
            Me(Me.tableQ図鑑2.産状特徴Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備考Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備考Null()
            Me(Me.tableQ図鑑2.備考Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is写真パスNull() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.写真パスColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set写真パスNull()
            Me(Me.tableQ図鑑2.写真パスColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is採取者Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.採取者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set採取者Null()
            Me(Me.tableQ図鑑2.採取者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択マーク1Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.選択マーク1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択マーク1Null()
            Me(Me.tableQ図鑑2.選択マーク1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択マーク2Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.選択マーク2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択マーク2Null()
            Me(Me.tableQ図鑑2.選択マーク2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択マーク3Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.選択マーク3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択マーク3Null()
            Me(Me.tableQ図鑑2.選択マーク3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is写真パス2Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.写真パス2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set写真パス2Null()
            Me(Me.tableQ図鑑2.写真パス2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is写真パス3Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.写真パス3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set写真パス3Null()
            Me(Me.tableQ図鑑2.写真パス3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類名Null()
            Me(Me.tableQ図鑑2.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類学的位置Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.分類学的位置Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類学的位置Null()
            Me(Me.tableQ図鑑2.分類学的位置Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM種名_学名Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.M種名_学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM種名_学名Null()
            Me(Me.tableQ図鑑2.M種名_学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM種名_日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.M種名_日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM種名_日本語表記Null()
            Me(Me.tableQ図鑑2.M種名_日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is命名者Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.命名者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set命名者Null()
            Me(Me.tableQ図鑑2.命名者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM属名_学名Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.M属名_学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM属名_学名Null()
            Me(Me.tableQ図鑑2.M属名_学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM属名_日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.M属名_日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM属名_日本語表記Null()
            Me(Me.tableQ図鑑2.M属名_日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上位分類学名Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.上位分類学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上位分類学名Null()
            Me(Me.tableQ図鑑2.上位分類学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上位分類和名Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.上位分類和名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上位分類和名Null()
            Me(Me.tableQ図鑑2.上位分類和名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is所在地名Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.所在地名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set所在地名Null()
            Me(Me.tableQ図鑑2.所在地名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代名称Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.時代名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代名称Null()
            Me(Me.tableQ図鑑2.時代名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地名称Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.産地名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地名称Null()
            Me(Me.tableQ図鑑2.産地名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代区分Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.時代区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代区分Null()
            Me(Me.tableQ図鑑2.時代区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.時代Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代Null()
            Me(Me.tableQ図鑑2.時代Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is地層Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.地層Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set地層Null()
            Me(Me.tableQ図鑑2.地層Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is解説Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.解説Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set解説Null()
            Me(Me.tableQ図鑑2.解説Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種解説Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑2.種解説Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種解説Null()
            Me(Me.tableQ図鑑2.種解説Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Q標本リストRow
        Inherits Global.System.Data.DataRow
        
        Private tableQ標本リスト As Q標本リストDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ標本リスト = CType(Me.Table,Q標本リストDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1000() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト.Expr1000Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト' にある列 'Expr1000' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト.Expr1000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト.分類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト.属CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト' にある列 '属CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト.属CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M属名_学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト.M属名_学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト' にある列 'M属名_学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト.M属名_学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M属名_日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト.M属名_日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト' にある列 'M属名_日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト.M属名_日本語表記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト.種CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト' にある列 '種CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト.種CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M種名_学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト.M種名_学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト' にある列 'M種名_学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト.M種名_学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M種名_日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト.M種名_日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト' にある列 'M種名_日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト.M種名_日本語表記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 標本数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト.標本数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト' にある列 '標本数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト.標本数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト.分類CDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト' にある列 '分類CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト.分類CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1000Null() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト.Expr1000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1000Null()
            Me(Me.tableQ標本リスト.Expr1000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類名Null()
            Me(Me.tableQ標本リスト.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト.属CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属CDNull()
            Me(Me.tableQ標本リスト.属CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM属名_学名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト.M属名_学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM属名_学名Null()
            Me(Me.tableQ標本リスト.M属名_学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM属名_日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト.M属名_日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM属名_日本語表記Null()
            Me(Me.tableQ標本リスト.M属名_日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト.種CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種CDNull()
            Me(Me.tableQ標本リスト.種CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM種名_学名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト.M種名_学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM種名_学名Null()
            Me(Me.tableQ標本リスト.M種名_学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM種名_日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト.M種名_日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM種名_日本語表記Null()
            Me(Me.tableQ標本リスト.M種名_日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is標本数Null() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト.標本数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set標本数Null()
            Me(Me.tableQ標本リスト.標本数Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
