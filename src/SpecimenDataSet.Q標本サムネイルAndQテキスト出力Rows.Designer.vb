Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q標本サムネイルRow
        Inherits Global.System.Data.DataRow
        
        Private tableQ標本サムネイル As Q標本サムネイルDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M属名_学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.M属名_学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 'M属名_学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.M属名_学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M属名_日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.M属名_日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 'M属名_日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.M属名_日本語表記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上位分類学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.上位分類学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '上位分類学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.上位分類学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上位分類和名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.上位分類和名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '上位分類和名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.上位分類和名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M種名_学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.M種名_学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 'M種名_学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.M種名_学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M種名_日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.M種名_日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 'M種名_日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.M種名_日本語表記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 和名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.和名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '和名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.和名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 命名者() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.命名者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '命名者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.命名者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 採取者() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.採取者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '採取者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.採取者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択マーク1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.選択マーク1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '選択マーク1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.選択マーク1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択マーク2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.選択マーク2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '選択マーク2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.選択マーク2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択マーク3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.選択マーク3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '選択マーク3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.選択マーク3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is整理番号Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.整理番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set整理番号Null()
            Me(Me.tableQ標本サムネイル.整理番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is数字整理番号Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.数字整理番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set数字整理番号Null()
            Me(Me.tableQ標本サムネイル.数字整理番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.分類CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類CDNull()
            Me(Me.tableQ標本サムネイル.分類CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is属CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.属CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set属CDNull()
            Me(Me.tableQ標本サムネイル.属CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is種CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.種CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set種CDNull()
            Me(Me.tableQ標本サムネイル.種CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is採取日Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.採取日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set採取日Null()
            Me(Me.tableQ標本サムネイル.採取日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大きさNull() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.大きさColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大きさNull()
            Me(Me.tableQ標本サムネイル.大きさColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is写真パスNull() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.写真パスColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set写真パスNull()
            Me(Me.tableQ標本サムネイル.写真パスColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is所在地名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.所在地名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set所在地名Null()
            Me(Me.tableQ標本サムネイル.所在地名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地CDNull() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.産地CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地CDNull()
            Me(Me.tableQ標本サムネイル.産地CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地名称Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.産地名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地名称Null()
            Me(Me.tableQ標本サムネイル.産地名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代区分Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.時代区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代区分Null()
            Me(Me.tableQ標本サムネイル.時代区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代名称Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.時代名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代名称Null()
            Me(Me.tableQ標本サムネイル.時代名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is時代Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.時代Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set時代Null()
            Me(Me.tableQ標本サムネイル.時代Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is地層Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.地層Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set地層Null()
            Me(Me.tableQ標本サムネイル.地層Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is産地住所Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.産地住所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set産地住所Null()
            Me(Me.tableQ標本サムネイル.産地住所Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is分類名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.分類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set分類名Null()
            Me(Me.tableQ標本サムネイル.分類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM属名_学名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.M属名_学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM属名_学名Null()
            Me(Me.tableQ標本サムネイル.M属名_学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM属名_日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.M属名_日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM属名_日本語表記Null()
            Me(Me.tableQ標本サムネイル.M属名_日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上位分類学名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.上位分類学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上位分類学名Null()
            Me(Me.tableQ標本サムネイル.上位分類学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上位分類和名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.上位分類和名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上位分類和名Null()
            Me(Me.tableQ標本サムネイル.上位分類和名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM種名_学名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.M種名_学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM種名_学名Null()
            Me(Me.tableQ標本サムネイル.M種名_学名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM種名_日本語表記Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.M種名_日本語表記Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM種名_日本語表記Null()
            Me(Me.tableQ標本サムネイル.M種名_日本語表記Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is和名Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.和名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set和名Null()
            Me(Me.tableQ標本サムネイル.和名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is命名者Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.命名者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set命名者Null()
            Me(Me.tableQ標本サムネイル.命名者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is採取者Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.採取者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set採取者Null()
            Me(Me.tableQ標本サムネイル.採取者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択マーク1Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.選択マーク1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択マーク1Null()
            Me(Me.tableQ標本サムネイル.選択マーク1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択マーク2Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.選択マーク2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択マーク2Null()
            Me(Me.tableQ標本サムネイル.選択マーク2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択マーク3Null() As Boolean
            Return Me.IsNull(Me.tableQ標本サムネイル.選択マーク3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択マーク3Null()
            Me(Me.tableQ標本サムネイル.選択マーク3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Qテキスト出力Row
        Inherits Global.System.Data.DataRow
        
        Private tableQテキスト出力 As Qテキスト出力DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQテキスト出力 = CType(Me.Table,Qテキスト出力DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 整理番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.整理番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '整理番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.整理番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 採取日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.採取日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '採取日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.採取日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.分類CDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '分類CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.分類CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.分類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.属CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '属CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.属CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.属学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '属学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.属学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.属日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '属日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.属日本語表記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上位分類学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.上位分類学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '上位分類学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.上位分類学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 上位分類和名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.上位分類和名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '上位分類和名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.上位分類和名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.種CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '種CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.種CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種学名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.種学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '種学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.種学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 命名者() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.命名者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '命名者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.命名者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種日本語表記() As String
            Get
                Try 
                    Return CType(Me(Me.tableQテキスト出力.種日本語表記Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Qテキスト出力' にある列 '種日本語表記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQテキスト出力.種日本語表記Column) = value
            End Set
        End Property
        
    End Class
    
End Class
