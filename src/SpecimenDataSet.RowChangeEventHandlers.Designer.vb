Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub D化石リストRowChangeEventHandler(ByVal sender As Object, ByVal e As D化石リストRowChangeEvent)
    
    Public Delegate Sub D巡検日誌RowChangeEventHandler(ByVal sender As Object, ByVal e As D巡検日誌RowChangeEvent)
    
    Public Delegate Sub MControlRowChangeEventHandler(ByVal sender As Object, ByVal e As MControlRowChangeEvent)
    
    Public Delegate Sub Mラベル定義RowChangeEventHandler(ByVal sender As Object, ByVal e As Mラベル定義RowChangeEvent)
    
    Public Delegate Sub M分類RowChangeEventHandler(ByVal sender As Object, ByVal e As M分類RowChangeEvent)
    
    Public Delegate Sub M印字項目RowChangeEventHandler(ByVal sender As Object, ByVal e As M印字項目RowChangeEvent)
    
    Public Delegate Sub M属名RowChangeEventHandler(ByVal sender As Object, ByVal e As M属名RowChangeEvent)
    
    Public Delegate Sub M所在地RowChangeEventHandler(ByVal sender As Object, ByVal e As M所在地RowChangeEvent)
    
    Public Delegate Sub M時代区分RowChangeEventHandler(ByVal sender As Object, ByVal e As M時代区分RowChangeEvent)
    
    Public Delegate Sub M産地RowChangeEventHandler(ByVal sender As Object, ByVal e As M産地RowChangeEvent)
    
    Public Delegate Sub M種名RowChangeEventHandler(ByVal sender As Object, ByVal e As M種名RowChangeEvent)
    
    Public Delegate Sub M自治体RowChangeEventHandler(ByVal sender As Object, ByVal e As M自治体RowChangeEvent)
    
    Public Delegate Sub Qテキスト出力RowChangeEventHandler(ByVal sender As Object, ByVal e As Qテキスト出力RowChangeEvent)
    
    Public Delegate Sub Q分類別標本数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q分類別標本数RowChangeEvent)
    
    Public Delegate Sub Q印字項目RowChangeEventHandler(ByVal sender As Object, ByVal e As Q印字項目RowChangeEvent)
    
    Public Delegate Sub Q図鑑2RowChangeEventHandler(ByVal sender As Object, ByVal e As Q図鑑2RowChangeEvent)
    
    Public Delegate Sub Q図鑑RowChangeEventHandler(ByVal sender As Object, ByVal e As Q図鑑RowChangeEvent)
    
    Public Delegate Sub Q巡検日誌RowChangeEventHandler(ByVal sender As Object, ByVal e As Q巡検日誌RowChangeEvent)
    
    Public Delegate Sub Q時代分類クロスデータRowChangeEventHandler(ByVal sender As Object, ByVal e As Q時代分類クロスデータRowChangeEvent)
    
    Public Delegate Sub Q時代別分類別集計RowChangeEventHandler(ByVal sender As Object, ByVal e As Q時代別分類別集計RowChangeEvent)
    
    Public Delegate Sub Q標本サムネイルRowChangeEventHandler(ByVal sender As Object, ByVal e As Q標本サムネイルRowChangeEvent)
    
    Public Delegate Sub Q標本リストRowChangeEventHandler(ByVal sender As Object, ByVal e As Q標本リストRowChangeEvent)
    
    Public Delegate Sub Q標本リスト計数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q標本リスト計数RowChangeEvent)
    
    Public Delegate Sub Q標本抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q標本抽出RowChangeEvent)
    
    Public Delegate Sub _Q分類_時代RowChangeEventHandler(ByVal sender As Object, ByVal e As _Q分類_時代RowChangeEvent)
    
    Partial Public Class MControlRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MControlRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MControlRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class M産地RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M産地Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As M産地Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As M産地Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
