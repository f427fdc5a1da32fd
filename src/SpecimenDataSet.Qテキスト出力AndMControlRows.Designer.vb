Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Qテキスト出力Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.産地CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '産地CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.産地CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.産地名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '産地名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.産地名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.産地所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '産地所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.産地所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.時代区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '時代区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.時代区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代詳細() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.時代詳細Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '時代詳細' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.時代詳細Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 地層() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.地層Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '地層' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.地層Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産出場所詳細() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.産出場所詳細Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '産出場所詳細' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.産出場所詳細Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大きさ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.大きさColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '大きさ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.大きさColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 採取者() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.採取者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '採取者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.採取者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is整理番号Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.整理番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set整理番号Null()
            Me(Me.tableQテキスト出力.整理番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is採取日Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.採取日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set採取日Null()
            Me(Me.tableQテキスト出力.採取日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類CDNull() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.分類CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類CDNull()
            Me(Me.tableQテキスト出力.分類CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類名Null()
            Me(Me.tableQテキスト出力.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属CDNull() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.属CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属CDNull()
            Me(Me.tableQテキスト出力.属CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属学名Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.属学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属学名Null()
            Me(Me.tableQテキスト出力.属学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.属日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属日本語表記Null()
            Me(Me.tableQテキスト出力.属日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上位分類学名Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.上位分類学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上位分類学名Null()
            Me(Me.tableQテキスト出力.上位分類学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上位分類和名Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.上位分類和名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上位分類和名Null()
            Me(Me.tableQテキスト出力.上位分類和名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種CDNull() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.種CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種CDNull()
            Me(Me.tableQテキスト出力.種CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種学名Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.種学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種学名Null()
            Me(Me.tableQテキスト出力.種学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is命名者Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.命名者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set命名者Null()
            Me(Me.tableQテキスト出力.命名者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.種日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種日本語表記Null()
            Me(Me.tableQテキスト出力.種日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地CDNull() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.産地CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地CDNull()
            Me(Me.tableQテキスト出力.産地CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地名称Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.産地名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地名称Null()
            Me(Me.tableQテキスト出力.産地名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地所在地Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.産地所在地Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地所在地Null()
            Me(Me.tableQテキスト出力.産地所在地Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代区分Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.時代区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代区分Null()
            Me(Me.tableQテキスト出力.時代区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代詳細Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.時代詳細Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代詳細Null()
            Me(Me.tableQテキスト出力.時代詳細Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is地層Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.地層Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set地層Null()
            Me(Me.tableQテキスト出力.地層Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産出場所詳細Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.産出場所詳細Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産出場所詳細Null()
            Me(Me.tableQテキスト出力.産出場所詳細Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大きさNull() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.大きさColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大きさNull()
            Me(Me.tableQテキスト出力.大きさColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is採取者Null() As Boolean
            Return Me.IsNull(Me.tableQテキスト出力.採取者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set採取者Null()
            Me(Me.tableQテキスト出力.採取者Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MControlRow
        Inherits Global.System.Data.DataRow
        
        Private tableMControl As MControlDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMControl = CType(Me.Table,MControlDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類MinValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.分類MinValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '分類MinValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.分類MinValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類MaxValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.分類MaxValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '分類MaxValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.分類MaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類特殊MinValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.分類特殊MinValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '分類特殊MinValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.分類特殊MinValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類特殊MaxValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.分類特殊MaxValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '分類特殊MaxValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.分類特殊MaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableMControl.分類備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '分類備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.分類備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属MinValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.属MinValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '属MinValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.属MinValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属MaxValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.属MaxValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '属MaxValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.属MaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属特殊MinValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.属特殊MinValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '属特殊MinValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.属特殊MinValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属特殊MaxValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.属特殊MaxValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '属特殊MaxValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.属特殊MaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableMControl.属備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '属備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.属備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種MinValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.種MinValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '種MinValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.種MinValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種MaxValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.種MaxValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '種MaxValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.種MaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種特殊MinValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.種特殊MinValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '種特殊MinValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.種特殊MinValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種特殊MaxValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.種特殊MaxValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '種特殊MaxValue' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.種特殊MaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableMControl.種備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '種備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.種備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 標本番号取得方法() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.標本番号取得方法Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '標本番号取得方法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.標本番号取得方法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 設定完了() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMControl.設定完了Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '設定完了' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.設定完了Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 画像パス指定方法() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMControl.画像パス指定方法Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '画像パス指定方法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.画像パス指定方法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 画像パス() As String
            Get
                Try 
                    Return CType(Me(Me.tableMControl.画像パスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '画像パス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.画像パスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ver() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMControl.VerColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 'Ver' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.VerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mark1名() As String
            Get
                Try 
                    Return CType(Me(Me.tableMControl.Mark1名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 'Mark1名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.Mark1名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mark2名() As String
            Get
                Try 
                    Return CType(Me(Me.tableMControl.Mark2名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 'Mark2名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.Mark2名Column) = value
            End Set
        End Property
        
    End Class
    
End Class
