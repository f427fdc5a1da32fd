Option Strict Off
Option Explicit On

Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q標本リストRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト.分類CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類CDNull()
            Me(Me.tableQ標本リスト.分類CDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Q標本リスト計数Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ標本リスト計数 As Q標本リスト計数DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ標本リスト計数 = CType(Me.Table,Q標本リスト計数DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト計数.分類CDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト計数' にある列 '分類CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト計数.分類CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト計数.属CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト計数' にある列 '属CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト計数.属CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト計数.種CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト計数' にある列 '種CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト計数.種CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 整理番号のｶｳﾝﾄ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ標本リスト計数.整理番号のｶｳﾝﾄColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本リスト計数' にある列 '整理番号のｶｳﾝﾄ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本リスト計数.整理番号のｶｳﾝﾄColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト計数.分類CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類CDNull()
            Me(Me.tableQ標本リスト計数.分類CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト計数.属CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属CDNull()
            Me(Me.tableQ標本リスト計数.属CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト計数.種CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種CDNull()
            Me(Me.tableQ標本リスト計数.種CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is整理番号のｶｳﾝﾄNull() As Boolean
            Return Me.IsNull(Me.tableQ標本リスト計数.整理番号のｶｳﾝﾄColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set整理番号のｶｳﾝﾄNull()
            Me(Me.tableQ標本リスト計数.整理番号のｶｳﾝﾄColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Q標本抽出Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ標本抽出 As Q標本抽出DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ標本抽出 = CType(Me.Table,Q標本抽出DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 整理番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.整理番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '整理番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.整理番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 数字整理番号() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.数字整理番号Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '数字整理番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.数字整理番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.分類CDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '分類CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.分類CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.属CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '属CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.属CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.種CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '種CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.種CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 採取日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.採取日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '採取日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.採取日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大きさ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.大きさColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '大きさ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.大きさColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 所在地名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.所在地名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '所在地名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.所在地名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.産地CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '産地CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.産地CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.産地名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '産地名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.産地名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.時代区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '時代区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.時代区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.時代名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '時代名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.時代名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.時代Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '時代' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.時代Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 地層() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.地層Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '地層' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.地層Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地住所() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.産地住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '産地住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.産地住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.分類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M属名_学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.M属名_学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 'M属名_学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.M属名_学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M属名_日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.M属名_日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 'M属名_日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.M属名_日本語表記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上位分類学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.上位分類学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '上位分類学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.上位分類学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上位分類和名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.上位分類和名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '上位分類和名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.上位分類和名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M種名_学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.M種名_学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 'M種名_学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.M種名_学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M種名_日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.M種名_日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 'M種名_日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.M種名_日本語表記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 和名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.和名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '和名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.和名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 命名者() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.命名者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '命名者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.命名者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 採取者() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.採取者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '採取者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.採取者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択マーク1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.選択マーク1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '選択マーク1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.選択マーク1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択マーク2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.選択マーク2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '選択マーク2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.選択マーク2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択マーク3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ標本抽出.選択マーク3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本抽出' にある列 '選択マーク3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本抽出.選択マーク3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is整理番号Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.整理番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set整理番号Null()
            Me(Me.tableQ標本抽出.整理番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is数字整理番号Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.数字整理番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set数字整理番号Null()
            Me(Me.tableQ標本抽出.数字整理番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.分類CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類CDNull()
            Me(Me.tableQ標本抽出.分類CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.属CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属CDNull()
            Me(Me.tableQ標本抽出.属CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.種CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種CDNull()
            Me(Me.tableQ標本抽出.種CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is採取日Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.採取日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set採取日Null()
            Me(Me.tableQ標本抽出.採取日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大きさNull() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.大きさColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大きさNull()
            Me(Me.tableQ標本抽出.大きさColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is所在地名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.所在地名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set所在地名Null()
            Me(Me.tableQ標本抽出.所在地名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.産地CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地CDNull()
            Me(Me.tableQ標本抽出.産地CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地名称Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.産地名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地名称Null()
            Me(Me.tableQ標本抽出.産地名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代区分Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.時代区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代区分Null()
            Me(Me.tableQ標本抽出.時代区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代名称Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.時代名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代名称Null()
            Me(Me.tableQ標本抽出.時代名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.時代Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代Null()
            Me(Me.tableQ標本抽出.時代Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is地層Null() As Boolean
            Return Me.IsNull(Me.tableQ標本抽出.地層Column)
        End Function
        
    End Class
    
End Class
