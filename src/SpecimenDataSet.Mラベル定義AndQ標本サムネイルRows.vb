Option Strict Off
Option Explicit On

Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Mラベル定義Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' With Just My Code on, the debugger steps over members marked this way, and exceptions
        ''' from them are reported at the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setラベル間隔縦Null()
            ' Writing DBNull goes through the normal row indexer, so ColumnChanging and
            ' ColumnChanged fire and an Unchanged row becomes Modified. The write throws if the
            ' row is deleted or the column is read-only, and a column with AllowDBNull set to
            ' False rejects it. Every Set...Null in this class behaves the same way.
            Me(Me.tableMラベル定義.ラベル間隔縦Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Is/Set pair below must name the same Column in both members. A pair whose members
        ''' pointed at different columns would report on one column and clear another. The numbered
        ''' groups for 見出し, 項目ID, font名, fontスタイル and fontサイズ each run from 1 to 8, and the font
        ''' groups also carry a 見出し column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is見出し1Null() As Boolean
            ' IsNull tests the stored value for DBNull without converting it. That makes it the
            ' check to run before any read that casts the value, because such a read would fail on
            ' DBNull.
            Return Me.IsNull(Me.tableMラベル定義.見出し1Column)
        End Function
        
        ''' <summary>
        ''' After this call Is見出し1Null returns True for the row until another value is written to
        ''' 見出し1, so the pair lets a caller clear the first heading and later find out whether it
        ''' was cleared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set見出し1Null()
            ' The indexer does not compare the new value with the old one, so clearing a 見出し1 that
            ' already holds DBNull still raises the column events and still turns an Unchanged row
            ' into Modified.
            Me(Me.tableMラベル定義.見出し1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Is見出し2Null only reads: it raises no events and leaves RowState as it was, so it can be
        ''' called any number of times before or after Set見出し2Null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is見出し2Null() As Boolean
            ' IsNull with a DataColumn reads the row's default version, which during an open
            ' BeginEdit is the proposed value, so a Set見出し2Null made inside that edit already
            ' shows here before EndEdit.
            Return Me.IsNull(Me.tableMラベル定義.見出し2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set見出し2Null()
            ' A ColumnChanging handler on the table receives DBNull as the proposed value and may
            ' replace it, and the indexer then stores the handler's value, so after this call 見出し2
            ' is not guaranteed to be DBNull.
            Me(Me.tableMラベル定義.見出し2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is見出し3Null() As Boolean
            ' On a deleted row IsNull has no default version to read and throws
            ' DeletedRowInaccessibleException instead of returning True or False; every Is...Null
            ' in this class shares that behaviour.
            Return Me.IsNull(Me.tableMラベル定義.見出し3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set見出し3Null()
            ' Inside an open BeginEdit the DBNull goes only into the proposed version: CancelEdit
            ' brings back the earlier 見出し3 and EndEdit commits the cleared value.
            Me(Me.tableMラベル定義.見出し3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is見出し4Null() As Boolean
            ' The answer reflects the value at the moment of the call; a later write to 見出し4 is
            ' not tracked, so test again right before each read that casts.
            Return Me.IsNull(Me.tableMラベル定義.見出し4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set見出し4Null()
            ' After DataRow.AcceptChanges the cleared 見出し4 also becomes the original value, while
            ' RejectChanges restores the heading held before this call.
            Me(Me.tableMラベル定義.見出し4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is見出し5Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.見出し5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set見出し5Null()
            ' On a row that is still Detached the write changes 見出し5 but RowState stays Detached;
            ' only an attached Unchanged row becomes Modified, and an Added row stays Added.
            Me(Me.tableMラベル定義.見出し5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is見出し6Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.見出し6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set見出し6Null()
            ' Once this has run on an Unchanged row in a table that belongs to a DataSet,
            ' HasChanges on that DataSet returns True and GetChanges includes the row.
            Me(Me.tableMラベル定義.見出し6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is見出し7Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.見出し7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set見出し7Null()
            ' When a DataAdapter writes this row back, the DBNull left in 見出し7 is sent as a
            ' database NULL rather than as an empty value.
            Me(Me.tableMラベル定義.見出し7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is見出し8Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.見出し8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set見出し8Null()
            Me(Me.tableMラベル定義.見出し8Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' 項目ID1 to 項目ID8 repeat the Is/Set shape of the headings with their own columns; nothing
        ''' in this class ties a 項目ID slot to the 見出し slot of the same number, so clearing one
        ''' leaves the other in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目ID1Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.項目ID1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目ID1Null()
            ' Clearing 項目ID1 touches that one column only; the ColumnChanged event carries
            ' 項目ID1Column, so a handler can tell which slot was cleared.
            Me(Me.tableMラベル定義.項目ID1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目ID2Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.項目ID2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目ID2Null()
            Me(Me.tableMラベル定義.項目ID2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目ID3Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.項目ID3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目ID3Null()
            Me(Me.tableMラベル定義.項目ID3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目ID4Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.項目ID4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目ID4Null()
            ' Several slots can be cleared one after another: inside an open BeginEdit each write
            ' joins the same pending edit, while outside an edit each write is committed on its
            ' own and raises its own events.
            Me(Me.tableMラベル定義.項目ID4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目ID5Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.項目ID5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目ID5Null()
            Me(Me.tableMラベル定義.項目ID5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目ID6Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.項目ID6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目ID6Null()
            Me(Me.tableMラベル定義.項目ID6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目ID7Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.項目ID7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目ID7Null()
            Me(Me.tableMラベル定義.項目ID7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is項目ID8Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.項目ID8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set項目ID8Null()
            Me(Me.tableMラベル定義.項目ID8Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The font groups put their 見出し member first, then slots 1 to 8; each member tests or
        ''' writes only its named column, so clearing font名見出し leaves fontスタイル見出し and fontサイズ見出し as
        ''' they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfont名見出しNull() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.font名見出しColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfont名見出しNull()
            ' Clearing a font name here while leaving its fontスタイル and fontサイズ in place is
            ' allowed; the row keeps no rule that the three font columns of one slot be null
            ' together.
            Me(Me.tableMラベル定義.font名見出しColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfont名1Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.font名1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfont名1Null()
            Me(Me.tableMラベル定義.font名1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfont名2Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.font名2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfont名2Null()
            Me(Me.tableMラベル定義.font名2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfont名3Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.font名3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfont名3Null()
            Me(Me.tableMラベル定義.font名3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfont名4Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.font名4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfont名4Null()
            Me(Me.tableMラベル定義.font名4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfont名5Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.font名5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfont名5Null()
            ' A Modified row keeps its earlier value in the Original version until AcceptChanges,
            ' so reading font名5Column with DataRowVersion.Original still returns the font name
            ' held before this clear.
            Me(Me.tableMラベル定義.font名5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfont名6Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.font名6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfont名6Null()
            Me(Me.tableMラベル定義.font名6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfont名7Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.font名7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfont名7Null()
            Me(Me.tableMラベル定義.font名7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfont名8Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.font名8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfont名8Null()
            Me(Me.tableMラベル定義.font名8Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' fontスタイル見出し is tested and cleared independently of font名見出し, so a row may hold a heading
        ''' style while its heading font name is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontスタイル見出しNull() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontスタイル見出しColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontスタイル見出しNull()
            Me(Me.tableMラベル定義.fontスタイル見出しColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontスタイル1Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontスタイル1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontスタイル1Null()
            Me(Me.tableMラベル定義.fontスタイル1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontスタイル2Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontスタイル2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontスタイル2Null()
            Me(Me.tableMラベル定義.fontスタイル2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontスタイル3Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontスタイル3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontスタイル3Null()
            Me(Me.tableMラベル定義.fontスタイル3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontスタイル4Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontスタイル4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontスタイル4Null()
            Me(Me.tableMラベル定義.fontスタイル4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontスタイル5Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontスタイル5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontスタイル5Null()
            Me(Me.tableMラベル定義.fontスタイル5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontスタイル6Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontスタイル6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontスタイル6Null()
            Me(Me.tableMラベル定義.fontスタイル6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontスタイル7Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontスタイル7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontスタイル7Null()
            Me(Me.tableMラベル定義.fontスタイル7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontスタイル8Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontスタイル8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontスタイル8Null()
            Me(Me.tableMラベル定義.fontスタイル8Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DataAdapter fill or DataTable.Load puts DBNull in any column the source returns as
        ''' NULL, so these Is checks apply to freshly loaded rows as well as to ones cleared here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontサイズ見出しNull() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontサイズ見出しColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontサイズ見出しNull()
            Me(Me.tableMラベル定義.fontサイズ見出しColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontサイズ1Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontサイズ1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontサイズ1Null()
            Me(Me.tableMラベル定義.fontサイズ1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontサイズ2Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontサイズ2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontサイズ2Null()
            Me(Me.tableMラベル定義.fontサイズ2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontサイズ3Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontサイズ3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontサイズ3Null()
            Me(Me.tableMラベル定義.fontサイズ3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontサイズ4Null() As Boolean
            ' On a row just created and not yet written, fontサイズ4 holds the column's DefaultValue,
            ' which is DBNull unless a default was set, so this check can already return True
            ' before any Set call.
            Return Me.IsNull(Me.tableMラベル定義.fontサイズ4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontサイズ4Null()
            Me(Me.tableMラベル定義.fontサイズ4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontサイズ5Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontサイズ5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontサイズ5Null()
            Me(Me.tableMラベル定義.fontサイズ5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontサイズ6Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontサイズ6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontサイズ6Null()
            Me(Me.tableMラベル定義.fontサイズ6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontサイズ7Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontサイズ7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontサイズ7Null()
            Me(Me.tableMラベル定義.fontサイズ7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfontサイズ8Null() As Boolean
            Return Me.IsNull(Me.tableMラベル定義.fontサイズ8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfontサイズ8Null()
            ' With this member every 見出し and numbered font column in the row can be reset to
            ' DBNull, but only one column per call; clearing a whole group takes one call per
            ' column.
            Me(Me.tableMラベル定義.fontサイズ8Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Q標本サムネイルRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A DataRowBuilder can only be created inside System.Data, so this constructor runs only
        ''' when a DataTable creates a row, as NewRow or a load does; Friend further keeps it out of
        ''' reach of other assemblies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New must come first: Me.Table is set by the base constructor, and the typed
            ' table cached on the next line is read from it.
            MyBase.New(rb)
            ' A row's Table never changes after construction, so caching the typed table once is
            ' enough for the row's whole lifetime. If the builder belongs to a table of any other
            ' type, this CType throws InvalidCastException and no row is produced.
            Me.tableQ標本サムネイル = CType(Me.Table,Q標本サムネイルDataTable)
        End Sub
        
        ''' <summary>
        ''' Callers that can meet DBNull in 整理番号 should first test IsNull on 整理番号Column, because
        ''' this getter turns a DBNull read into StrongTypingException rather than returning
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 整理番号() As String
            Get
                Try 
                    ' Me(column) reads the default version, so inside BeginEdit this returns the
                    ' proposed string; on a deleted row the read throws
                    ' DeletedRowInaccessibleException, which passes straight through the Catch.
                    Return CType(Me(Me.tableQ標本サムネイル.整理番号Column),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is turned into StrongTypingException, with the
                    ' original kept as the inner exception; any other exception from the read
                    ' passes out unchanged. Reading DBNull through CType to String raises
                    ' InvalidCastException, which is how a DBNull value ends up here. If the table
                    ' or column is renamed, the text of this message has to be kept in step with
                    ' the column read above, and the same goes for every getter below.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '整理番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises ColumnChanging and ColumnChanged and turns an
                ' Unchanged row into Modified, the same path the label row's Set...Null members
                ' take; on a deleted row it throws.
                Me(Me.tableQ標本サムネイル.整理番号Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 数字整理番号 and 整理番号 are separate columns; setting one never changes the other here, so a
        ''' caller that wants them to agree must set both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 数字整理番号() As Double
            Get
                ' For example, a stored Integer 12 comes back as 12.0, and a stored Double passes
                ' through unchanged; only the DBNull and non-numeric cases reach the Catch.
                Try 
                    ' CType from Object performs a VB conversion rather than a strict unbox, so a
                    ' boxed Integer or a numeric string also yields a Double. DBNull or a
                    ' non-numeric string raises InvalidCastException.
                    Return CType(Me(Me.tableQ標本サムネイル.数字整理番号Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '数字整理番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The value is a Double, so this setter can never store DBNull, and passing
                ' Nothing stores 0. Clearing the column takes a direct write of Convert.DBNull
                ' through the indexer. The Integer, Short and Date setters follow the same rule.
                Me(Me.tableQ標本サムネイル.数字整理番号Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 分類CD is read and written as Integer; its getter and setter touch only 分類CDColumn and
        ''' never 分類名, which lives in its own column further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類CD() As Integer
            Get
                Try 
                    ' Under the VB conversion a stored Double is rounded half to even, so 2.5
                    ' reads as 2 and 3.5 as 4; a fractional value therefore yields a number rather
                    ' than StrongTypingException.
                    Return CType(Me(Me.tableQ標本サムネイル.分類CDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '分類CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The boxed Integer goes through the column's storage, which converts it to the
                ' column's DataType or throws ArgumentException when it cannot be stored.
                Me(Me.tableQ標本サムネイル.分類CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 属CD and 種CD are both Short and are read and written independently; nothing in this row
        ''' checks the pair against each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 属CD() As Short
            Get
                Try 
                    ' If the stored value lies outside the Short range of -32768 to 32767, the
                    ' conversion throws OverflowException. The Catch below does not translate that
                    ' exception, and the same applies to 種CD and 時代区分.
                    Return CType(Me(Me.tableQ標本サムネイル.属CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '属CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Because value is typed Short, an out-of-range number fails when the caller
                ' converts it to Short; for example, assigning the Integer 40000 throws
                ' OverflowException before this setter runs.
                Me(Me.tableQ標本サムネイル.属CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 種CD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.種CDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '種CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.種CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 採取日 is a Date column read through CType; the returned Date keeps whatever Kind the
        ''' stored value had, and the getter does no time-zone conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 採取日() As Date
            Get
                Try 
                    ' If the column ever holds a string, the VB conversion parses it as a date and
                    ' throws InvalidCastException when it cannot, which this Catch also turns into
                    ' StrongTypingException.
                    Return CType(Me(Me.tableQ標本サムネイル.採取日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '採取日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning Nothing here stores Date.MinValue, not DBNull, so a cleared date
                ' cannot be set through this property.
                Me(Me.tableQ標本サムネイル.採取日Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 大きさ is typed String here, so the row returns the text as stored and does no parsing; a
        ''' caller that compares sizes has to parse the text itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大きさ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.大きさColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '大きさ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.大きさColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property stores and returns the path text only; it does not check that a file exists
        ''' there or that the text is a well-formed path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 写真パス() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.写真パスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '写真パス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing a new path raises the column events like any other setter, so a
                ' ColumnChanged handler on the table sees each change to 写真パス.
                Me(Me.tableQ標本サムネイル.写真パスColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 所在地名 is an independent String column; no setter in this row fills it from 産地CD or 産地名称.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 所在地名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.所在地名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '所在地名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.所在地名Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 産地CD is a String, unlike the numeric 分類CD, 属CD and 種CD, so a code such as "007" keeps
        ''' its leading zeros through a set and a get.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.産地CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '産地CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.産地CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting 産地CD does not refresh 産地名称 or 産地住所; each of the three is written only through
        ''' its own setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.産地名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '産地名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.産地名称Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 時代区分 is a Short like 属CD, and it is stored apart from 時代名称 and 時代, so changing it leaves
        ''' those texts as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.時代区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '時代区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.時代区分Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 時代名称 and 時代 are two separate String columns; the getters return each as stored, and
        ''' neither is derived from the other or from 時代区分.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.時代名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '時代名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.時代名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 時代() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.時代Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '時代' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.時代Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 地層 follows the String pattern: DBNull reaches the caller as StrongTypingException, so
        ''' test IsNull on 地層Column before reading a row that may lack it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 地層() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.地層Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '地層' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.地層Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 産地住所 is read as plain text, and the row keeps no link between it and 所在地名.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 産地住所() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.産地住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '産地住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ標本サムネイル.産地住所Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 分類名 is a separate String from 分類CD; changing 分類CD through its setter leaves 分類名 as it
        ''' was, so callers that need both to match set each one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 分類名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ標本サムネイル.分類名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q標本サムネイル' にある列 '分類名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' As with every setter in this row, the write throws on a deleted row or a
                ' read-only column, and inside BeginEdit it stays pending until EndEdit.
                Me(Me.tableQ標本サムネイル.分類名Column) = value
            End Set
        End Property
        
    End Class
    
End Class
