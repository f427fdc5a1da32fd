Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q時代別分類別集計Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ時代別分類別集計 = CType(Me.Table,Q時代別分類別集計DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 整理番号のｶｳﾝﾄ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ時代別分類別集計.整理番号のｶｳﾝﾄColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q時代別分類別集計' にある列 '整理番号のｶｳﾝﾄ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ時代別分類別集計.整理番号のｶｳﾝﾄColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ時代別分類別集計.分類CDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q時代別分類別集計' にある列 '分類CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ時代別分類別集計.分類CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ時代別分類別集計.時代区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q時代別分類別集計' にある列 '時代区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ時代別分類別集計.時代区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is整理番号のｶｳﾝﾄNull() As Boolean
            Return Me.IsNull(Me.tableQ時代別分類別集計.整理番号のｶｳﾝﾄColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set整理番号のｶｳﾝﾄNull()
            Me(Me.tableQ時代別分類別集計.整理番号のｶｳﾝﾄColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類CDNull() As Boolean
            Return Me.IsNull(Me.tableQ時代別分類別集計.分類CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類CDNull()
            Me(Me.tableQ時代別分類別集計.分類CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代区分Null() As Boolean
            Return Me.IsNull(Me.tableQ時代別分類別集計.時代区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代区分Null()
            Me(Me.tableQ時代別分類別集計.時代区分Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Q巡検日誌Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ巡検日誌 As Q巡検日誌DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ巡検日誌 = CType(Me.Table,Q巡検日誌DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日付() As Date
            Get
                Return CType(Me(Me.tableQ巡検日誌.日付Column),Date)
            End Get
            Set
                Me(Me.tableQ巡検日誌.日付Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ巡検日誌.産地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q巡検日誌' にある列 '産地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ巡検日誌.産地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 記録() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ巡検日誌.記録Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q巡検日誌' にある列 '記録' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ巡検日誌.記録Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地Null() As Boolean
            Return Me.IsNull(Me.tableQ巡検日誌.産地Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地Null()
            Me(Me.tableQ巡検日誌.産地Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is記録Null() As Boolean
            Return Me.IsNull(Me.tableQ巡検日誌.記録Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set記録Null()
            Me(Me.tableQ巡検日誌.記録Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Q図鑑Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ図鑑 As Q図鑑DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ図鑑 = CType(Me.Table,Q図鑑DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 整理番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.整理番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '整理番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.整理番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.分類CDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '分類CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.分類CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.属CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '属CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.属CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.種CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '種CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.種CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 採取日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.採取日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '採取日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.採取日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.産地CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '産地CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.産地CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産出場所詳細() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.産出場所詳細Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '産出場所詳細' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.産出場所詳細Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大きさ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.大きさColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '大きさ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.大きさColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産状特徴() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.産状特徴Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '産状特徴' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.産状特徴Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 写真パス() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.写真パスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '写真パス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.写真パスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 採取者() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.採取者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '採取者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.採取者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択マーク1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.選択マーク1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '選択マーク1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.選択マーク1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択マーク2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.選択マーク2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '選択マーク2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.選択マーク2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択マーク3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.選択マーク3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '選択マーク3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.選択マーク3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 写真パス2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.写真パス2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '写真パス2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.写真パス2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 写真パス3() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.写真パス3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '写真パス3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.写真パス3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.分類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類学的位置() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.分類学的位置Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '分類学的位置' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.分類学的位置Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M種名_学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.M種名_学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 'M種名_学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.M種名_学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M種名_日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.M種名_日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 'M種名_日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.M種名_日本語表記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 命名者() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.命名者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '命名者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.命名者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M属名_学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.M属名_学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 'M属名_学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.M属名_学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M属名_日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.M属名_日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 'M属名_日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.M属名_日本語表記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上位分類学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.上位分類学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '上位分類学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.上位分類学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上位分類和名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.上位分類和名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '上位分類和名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.上位分類和名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 所在地名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.所在地名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '所在地名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.所在地名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.時代名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '時代名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.時代名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.産地名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '産地名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.産地名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.時代区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '時代区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.時代区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.時代Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '時代' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.時代Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 地層() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.地層Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '地層' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.地層Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 解説() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑.解説Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑' にある列 '解説' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑.解説Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is整理番号Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.整理番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set整理番号Null()
            Me(Me.tableQ図鑑.整理番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類CDNull() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.分類CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類CDNull()
            Me(Me.tableQ図鑑.分類CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属CDNull() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.属CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属CDNull()
            Me(Me.tableQ図鑑.属CDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
