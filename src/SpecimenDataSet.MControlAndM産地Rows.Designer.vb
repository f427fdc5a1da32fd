Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MControlRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mark3名() As String
            Get
                Try 
                    Return CType(Me(Me.tableMControl.Mark3名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 'Mark3名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.Mark3名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 自治体コード使用() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMControl.自治体コード使用Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '自治体コード使用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.自治体コード使用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 命名者表示() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMControl.命名者表示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '命名者表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.命名者表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 画像自動表示() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMControl.画像自動表示Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '画像自動表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.画像自動表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サム幅() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.サム幅Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 'サム幅' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.サム幅Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サム高() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.サム高Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 'サム高' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.サム高Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サム画像比率() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMControl.サム画像比率Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 'サム画像比率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.サム画像比率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サム標本数制限() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMControl.サム標本数制限Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 'サム標本数制限' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.サム標本数制限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サム制限警告() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMControl.サム制限警告Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 'サム制限警告' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.サム制限警告Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 実寸表示モード() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMControl.実寸表示モードColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MControl' にある列 '実寸表示モード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMControl.実寸表示モードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類MinValueNull() As Boolean
            Return Me.IsNull(Me.tableMControl.分類MinValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類MinValueNull()
            Me(Me.tableMControl.分類MinValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類MaxValueNull() As Boolean
            Return Me.IsNull(Me.tableMControl.分類MaxValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類MaxValueNull()
            Me(Me.tableMControl.分類MaxValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類特殊MinValueNull() As Boolean
            Return Me.IsNull(Me.tableMControl.分類特殊MinValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類特殊MinValueNull()
            Me(Me.tableMControl.分類特殊MinValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類特殊MaxValueNull() As Boolean
            Return Me.IsNull(Me.tableMControl.分類特殊MaxValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類特殊MaxValueNull()
            Me(Me.tableMControl.分類特殊MaxValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類備考Null() As Boolean
            Return Me.IsNull(Me.tableMControl.分類備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類備考Null()
            Me(Me.tableMControl.分類備考Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属MinValueNull() As Boolean
            Return Me.IsNull(Me.tableMControl.属MinValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属MinValueNull()
            Me(Me.tableMControl.属MinValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属MaxValueNull() As Boolean
            Return Me.IsNull(Me.tableMControl.属MaxValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属MaxValueNull()
            Me(Me.tableMControl.属MaxValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属特殊MinValueNull() As Boolean
            Return Me.IsNull(Me.tableMControl.属特殊MinValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属特殊MinValueNull()
            Me(Me.tableMControl.属特殊MinValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属特殊MaxValueNull() As Boolean
            Return Me.IsNull(Me.tableMControl.属特殊MaxValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属特殊MaxValueNull()
            Me(Me.tableMControl.属特殊MaxValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属備考Null() As Boolean
            Return Me.IsNull(Me.tableMControl.属備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属備考Null()
            Me(Me.tableMControl.属備考Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種MinValueNull() As Boolean
            Return Me.IsNull(Me.tableMControl.種MinValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種MinValueNull()
            Me(Me.tableMControl.種MinValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種MaxValueNull() As Boolean
            Return Me.IsNull(Me.tableMControl.種MaxValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種MaxValueNull()
            Me(Me.tableMControl.種MaxValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種特殊MinValueNull() As Boolean
            Return Me.IsNull(Me.tableMControl.種特殊MinValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種特殊MinValueNull()
            Me(Me.tableMControl.種特殊MinValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種特殊MaxValueNull() As Boolean
            Return Me.IsNull(Me.tableMControl.種特殊MaxValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種特殊MaxValueNull()
            Me(Me.tableMControl.種特殊MaxValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種備考Null() As Boolean
            Return Me.IsNull(Me.tableMControl.種備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種備考Null()
            Me(Me.tableMControl.種備考Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is標本番号取得方法Null() As Boolean
            Return Me.IsNull(Me.tableMControl.標本番号取得方法Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set標本番号取得方法Null()
            Me(Me.tableMControl.標本番号取得方法Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is設定完了Null() As Boolean
            Return Me.IsNull(Me.tableMControl.設定完了Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set設定完了Null()
            Me(Me.tableMControl.設定完了Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is画像パス指定方法Null() As Boolean
            Return Me.IsNull(Me.tableMControl.画像パス指定方法Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set画像パス指定方法Null()
            Me(Me.tableMControl.画像パス指定方法Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is画像パスNull() As Boolean
            Return Me.IsNull(Me.tableMControl.画像パスColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set画像パスNull()
            Me(Me.tableMControl.画像パスColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVerNull() As Boolean
            Return Me.IsNull(Me.tableMControl.VerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVerNull()
            Me(Me.tableMControl.VerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMark1名Null() As Boolean
            Return Me.IsNull(Me.tableMControl.Mark1名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMark1名Null()
            Me(Me.tableMControl.Mark1名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMark2名Null() As Boolean
            Return Me.IsNull(Me.tableMControl.Mark2名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMark2名Null()
            Me(Me.tableMControl.Mark2名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMark3名Null() As Boolean
            Return Me.IsNull(Me.tableMControl.Mark3名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMark3名Null()
            Me(Me.tableMControl.Mark3名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is自治体コード使用Null() As Boolean
            Return Me.IsNull(Me.tableMControl.自治体コード使用Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set自治体コード使用Null()
            Me(Me.tableMControl.自治体コード使用Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is命名者表示Null() As Boolean
            Return Me.IsNull(Me.tableMControl.命名者表示Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set命名者表示Null()
            Me(Me.tableMControl.命名者表示Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is画像自動表示Null() As Boolean
            Return Me.IsNull(Me.tableMControl.画像自動表示Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set画像自動表示Null()
            Me(Me.tableMControl.画像自動表示Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサム幅Null() As Boolean
            Return Me.IsNull(Me.tableMControl.サム幅Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサム幅Null()
            Me(Me.tableMControl.サム幅Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサム高Null() As Boolean
            Return Me.IsNull(Me.tableMControl.サム高Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサム高Null()
            Me(Me.tableMControl.サム高Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサム画像比率Null() As Boolean
            Return Me.IsNull(Me.tableMControl.サム画像比率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサム画像比率Null()
            Me(Me.tableMControl.サム画像比率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサム標本数制限Null() As Boolean
            Return Me.IsNull(Me.tableMControl.サム標本数制限Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサム標本数制限Null()
            Me(Me.tableMControl.サム標本数制限Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサム制限警告Null() As Boolean
            Return Me.IsNull(Me.tableMControl.サム制限警告Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサム制限警告Null()
            Me(Me.tableMControl.サム制限警告Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is実寸表示モードNull() As Boolean
            Return Me.IsNull(Me.tableMControl.実寸表示モードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set実寸表示モードNull()
            Me(Me.tableMControl.実寸表示モードColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class M産地Row
        Inherits Global.System.Data.DataRow
        
        Private tableM産地 As M産地DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM産地 = CType(Me.Table,M産地DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地コード() As String
            Get
                Return CType(Me(Me.tableM産地.産地コードColumn),String)
            End Get
            Set
                Me(Me.tableM産地.産地コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableM産地.産地名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '産地名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.産地名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 所在地() As Short
            Get
                Try 
                    Return CType(Me(Me.tableM産地.所在地Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tableM産地.時代区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '時代区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.時代区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代() As String
            Get
                Try 
                    Return CType(Me(Me.tableM産地.時代Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '時代' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.時代Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 地層() As String
            Get
                Try 
                    Return CType(Me(Me.tableM産地.地層Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '地層' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.地層Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地住所() As String
            Get
                Try 
                    Return CType(Me(Me.tableM産地.産地住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '産地住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.産地住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 主要産出化石() As String
            Get
                Try 
                    Return CType(Me(Me.tableM産地.主要産出化石Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '主要産出化石' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.主要産出化石Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代副区分() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableM産地.時代副区分Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '時代副区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.時代副区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 北緯度() As Short
            Get
                Try 
                    Return CType(Me(Me.tableM産地.北緯度Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '北緯度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.北緯度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 北緯分() As Short
            Get
                Try 
                    Return CType(Me(Me.tableM産地.北緯分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '北緯分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.北緯分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 北緯秒() As Single
            Get
                Try 
                    Return CType(Me(Me.tableM産地.北緯秒Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '北緯秒' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.北緯秒Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 東経度() As Short
            Get
                Try 
                    Return CType(Me(Me.tableM産地.東経度Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '東経度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.東経度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 東経分() As Short
            Get
                Try 
                    Return CType(Me(Me.tableM産地.東経分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '東経分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.東経分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 東経秒() As Single
            Get
                Try 
                    Return CType(Me(Me.tableM産地.東経秒Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '東経秒' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.東経秒Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 画像1() As String
            Get
                Try 
                    Return CType(Me(Me.tableM産地.画像1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M産地' にある列 '画像1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM産地.画像1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
