Option Strict Off
Option Explicit On

Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q図鑑Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種CDNull() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.種CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種CDNull()
            Me(Me.tableQ図鑑.種CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is採取日Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.採取日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set採取日Null()
            Me(Me.tableQ図鑑.採取日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地CDNull() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.産地CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地CDNull()
            Me(Me.tableQ図鑑.産地CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産出場所詳細Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.産出場所詳細Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産出場所詳細Null()
            Me(Me.tableQ図鑑.産出場所詳細Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大きさNull() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.大きさColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大きさNull()
            Me(Me.tableQ図鑑.大きさColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産状特徴Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.産状特徴Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産状特徴Null()
            Me(Me.tableQ図鑑.産状特徴Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is備考Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set備考Null()
            Me(Me.tableQ図鑑.備考Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is写真パスNull() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.写真パスColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set写真パスNull()
            Me(Me.tableQ図鑑.写真パスColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is採取者Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.採取者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set採取者Null()
            Me(Me.tableQ図鑑.採取者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択マーク1Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.選択マーク1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択マーク1Null()
            Me(Me.tableQ図鑑.選択マーク1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択マーク2Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.選択マーク2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択マーク2Null()
            Me(Me.tableQ図鑑.選択マーク2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択マーク3Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.選択マーク3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択マーク3Null()
            Me(Me.tableQ図鑑.選択マーク3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is写真パス2Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.写真パス2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set写真パス2Null()
            Me(Me.tableQ図鑑.写真パス2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is写真パス3Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.写真パス3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set写真パス3Null()
            Me(Me.tableQ図鑑.写真パス3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類名Null()
            Me(Me.tableQ図鑑.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類学的位置Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.分類学的位置Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類学的位置Null()
            Me(Me.tableQ図鑑.分類学的位置Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM種名_学名Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.M種名_学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM種名_学名Null()
            Me(Me.tableQ図鑑.M種名_学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM種名_日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.M種名_日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM種名_日本語表記Null()
            Me(Me.tableQ図鑑.M種名_日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is命名者Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.命名者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set命名者Null()
            Me(Me.tableQ図鑑.命名者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM属名_学名Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.M属名_学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM属名_学名Null()
            Me(Me.tableQ図鑑.M属名_学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM属名_日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.M属名_日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM属名_日本語表記Null()
            Me(Me.tableQ図鑑.M属名_日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上位分類学名Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.上位分類学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上位分類学名Null()
            Me(Me.tableQ図鑑.上位分類学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上位分類和名Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.上位分類和名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上位分類和名Null()
            Me(Me.tableQ図鑑.上位分類和名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is所在地名Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.所在地名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set所在地名Null()
            Me(Me.tableQ図鑑.所在地名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代名称Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.時代名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代名称Null()
            Me(Me.tableQ図鑑.時代名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地名称Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.産地名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地名称Null()
            Me(Me.tableQ図鑑.産地名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代区分Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.時代区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代区分Null()
            Me(Me.tableQ図鑑.時代区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.時代Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代Null()
            Me(Me.tableQ図鑑.時代Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is地層Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.地層Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set地層Null()
            Me(Me.tableQ図鑑.地層Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is解説Null() As Boolean
            Return Me.IsNull(Me.tableQ図鑑.解説Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set解説Null()
            Me(Me.tableQ図鑑.解説Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Q図鑑2Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ図鑑2 As Q図鑑2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ図鑑2 = CType(Me.Table,Q図鑑2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 整理番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.整理番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '整理番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.整理番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.分類CDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '分類CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.分類CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.属CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '属CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.属CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.種CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '種CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.種CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 採取日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.採取日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '採取日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.採取日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.産地CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '産地CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.産地CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産出場所詳細() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.産出場所詳細Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '産出場所詳細' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.産出場所詳細Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大きさ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.大きさColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '大きさ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.大きさColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産状特徴() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.産状特徴Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '産状特徴' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.産状特徴Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 写真パス() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.写真パスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '写真パス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.写真パスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 採取者() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.採取者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '採取者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.採取者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択マーク1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.選択マーク1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '選択マーク1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.選択マーク1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択マーク2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.選択マーク2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '選択マーク2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.選択マーク2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択マーク3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.選択マーク3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '選択マーク3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.選択マーク3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 写真パス2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.写真パス2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '写真パス2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.写真パス2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 写真パス3() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.写真パス3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '写真パス3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.写真パス3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.分類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類学的位置() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.分類学的位置Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '分類学的位置' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.分類学的位置Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M種名_学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.M種名_学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 'M種名_学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.M種名_学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M種名_日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.M種名_日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 'M種名_日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.M種名_日本語表記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 命名者() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.命名者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '命名者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.命名者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M属名_学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.M属名_学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 'M属名_学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.M属名_学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M属名_日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.M属名_日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 'M属名_日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.M属名_日本語表記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上位分類学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.上位分類学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '上位分類学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.上位分類学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上位分類和名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ図鑑2.上位分類和名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q図鑑2' にある列 '上位分類和名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ図鑑2.上位分類和名Column) = value
            End Set
        End Property
        
    End Class
    
End Class
