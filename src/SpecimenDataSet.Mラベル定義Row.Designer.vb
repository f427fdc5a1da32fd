Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Mラベル定義Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 見出し8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.見出し8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '見出し8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.見出し8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目ID1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.項目ID1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '項目ID1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.項目ID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目ID2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.項目ID2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '項目ID2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.項目ID2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目ID3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.項目ID3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '項目ID3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.項目ID3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目ID4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.項目ID4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '項目ID4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.項目ID4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目ID5() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.項目ID5Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '項目ID5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.項目ID5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目ID6() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.項目ID6Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '項目ID6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.項目ID6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目ID7() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.項目ID7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '項目ID7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.項目ID7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 項目ID8() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.項目ID8Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 '項目ID8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.項目ID8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property font名見出し() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.font名見出しColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'font名見出し' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.font名見出しColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property font名1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.font名1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'font名1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.font名1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property font名2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.font名2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'font名2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.font名2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property font名3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.font名3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'font名3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.font名3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property font名4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.font名4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'font名4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.font名4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property font名5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.font名5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'font名5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.font名5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property font名6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.font名6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'font名6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.font名6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property font名7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.font名7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'font名7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.font名7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property font名8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.font名8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'font名8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.font名8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontスタイル見出し() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontスタイル見出しColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontスタイル見出し' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontスタイル見出しColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontスタイル1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontスタイル1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontスタイル1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontスタイル1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontスタイル2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontスタイル2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontスタイル2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontスタイル2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontスタイル3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontスタイル3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontスタイル3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontスタイル3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontスタイル4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontスタイル4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontスタイル4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontスタイル4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontスタイル5() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontスタイル5Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontスタイル5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontスタイル5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontスタイル6() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontスタイル6Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontスタイル6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontスタイル6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontスタイル7() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontスタイル7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontスタイル7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontスタイル7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontスタイル8() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontスタイル8Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontスタイル8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontスタイル8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontサイズ見出し() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontサイズ見出しColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontサイズ見出し' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontサイズ見出しColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontサイズ1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontサイズ1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontサイズ1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontサイズ1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontサイズ2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontサイズ2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontサイズ2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontサイズ2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontサイズ3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontサイズ3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontサイズ3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontサイズ3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontサイズ4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontサイズ4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontサイズ4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontサイズ4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontサイズ5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontサイズ5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontサイズ5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontサイズ5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontサイズ6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontサイズ6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontサイズ6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontサイズ6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontサイズ7() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontサイズ7Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontサイズ7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontサイズ7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fontサイズ8() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMラベル定義.fontサイズ8Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Mラベル定義' にある列 'fontサイズ8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMラベル定義.fontサイズ8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is用紙Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.用紙Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set用紙Null()
            Me(Me.tableMラベル定義.用紙Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is用紙向きNull() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.用紙向きColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set用紙向きNull()
            Me(Me.tableMラベル定義.用紙向きColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isラベル列数Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.ラベル列数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setラベル列数Null()
            Me(Me.tableMラベル定義.ラベル列数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isラベル段数Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.ラベル段数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setラベル段数Null()
            Me(Me.tableMラベル定義.ラベル段数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isラベル行数Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.ラベル行数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setラベル行数Null()
            Me(Me.tableMラベル定義.ラベル行数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is見出し幅Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.見出し幅Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set見出し幅Null()
            Me(Me.tableMラベル定義.見出し幅Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is罫線外枠Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.罫線外枠Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set罫線外枠Null()
            Me(Me.tableMラベル定義.罫線外枠Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is罫線縦区切りNull() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.罫線縦区切りColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set罫線縦区切りNull()
            Me(Me.tableMラベル定義.罫線縦区切りColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is罫線行区切りNull() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.罫線行区切りColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set罫線行区切りNull()
            Me(Me.tableMラベル定義.罫線行区切りColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is左マージンNull() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.左マージンColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set左マージンNull()
            Me(Me.tableMラベル定義.左マージンColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is上マージンNull() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.上マージンColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set上マージンNull()
            Me(Me.tableMラベル定義.上マージンColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isラベル幅Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.ラベル幅Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setラベル幅Null()
            Me(Me.tableMラベル定義.ラベル幅Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isラベル高Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.ラベル高Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setラベル高Null()
            Me(Me.tableMラベル定義.ラベル高Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isラベル間隔横Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.ラベル間隔横Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setラベル間隔横Null()
            Me(Me.tableMラベル定義.ラベル間隔横Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isラベル間隔縦Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.ラベル間隔縦Column)
        End Function
        
    End Class
    
End Class
