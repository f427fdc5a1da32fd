Option Strict Off
Option Explicit On

Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Mラベル定義DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnラベル名 = MyBase.Columns("ラベル名")
            Me.column用紙 = MyBase.Columns("用紙")
            Me.column用紙向き = MyBase.Columns("用紙向き")
            Me.columnラベル列数 = MyBase.Columns("ラベル列数")
            Me.columnラベル段数 = MyBase.Columns("ラベル段数")
            Me.columnラベル行数 = MyBase.Columns("ラベル行数")
            Me.column見出し幅 = MyBase.Columns("見出し幅")
            Me.column罫線外枠 = MyBase.Columns("罫線外枠")
            Me.column罫線縦区切り = MyBase.Columns("罫線縦区切り")
            Me.column罫線行区切り = MyBase.Columns("罫線行区切り")
            Me.column左マージン = MyBase.Columns("左マージン")
            Me.column上マージン = MyBase.Columns("上マージン")
            Me.columnラベル幅 = MyBase.Columns("ラベル幅")
            Me.columnラベル高 = MyBase.Columns("ラベル高")
            Me.columnラベル間隔横 = MyBase.Columns("ラベル間隔横")
            Me.columnラベル間隔縦 = MyBase.Columns("ラベル間隔縦")
            Me.column見出し1 = MyBase.Columns("見出し1")
            Me.column見出し2 = MyBase.Columns("見出し2")
            Me.column見出し3 = MyBase.Columns("見出し3")
            Me.column見出し4 = MyBase.Columns("見出し4")
            Me.column見出し5 = MyBase.Columns("見出し5")
            Me.column見出し6 = MyBase.Columns("見出し6")
            Me.column見出し7 = MyBase.Columns("見出し7")
            Me.column見出し8 = MyBase.Columns("見出し8")
            Me.column項目ID1 = MyBase.Columns("項目ID1")
            Me.column項目ID2 = MyBase.Columns("項目ID2")
            Me.column項目ID3 = MyBase.Columns("項目ID3")
            Me.column項目ID4 = MyBase.Columns("項目ID4")
            Me.column項目ID5 = MyBase.Columns("項目ID5")
            Me.column項目ID6 = MyBase.Columns("項目ID6")
            Me.column項目ID7 = MyBase.Columns("項目ID7")
            Me.column項目ID8 = MyBase.Columns("項目ID8")
            Me.columnfont名見出し = MyBase.Columns("font名見出し")
            Me.columnfont名1 = MyBase.Columns("font名1")
            Me.columnfont名2 = MyBase.Columns("font名2")
            Me.columnfont名3 = MyBase.Columns("font名3")
            Me.columnfont名4 = MyBase.Columns("font名4")
            Me.columnfont名5 = MyBase.Columns("font名5")
            Me.columnfont名6 = MyBase.Columns("font名6")
            Me.columnfont名7 = MyBase.Columns("font名7")
            Me.columnfont名8 = MyBase.Columns("font名8")
            Me.columnfontスタイル見出し = MyBase.Columns("fontスタイル見出し")
            Me.columnfontスタイル1 = MyBase.Columns("fontスタイル1")
            Me.columnfontスタイル2 = MyBase.Columns("fontスタイル2")
            Me.columnfontスタイル3 = MyBase.Columns("fontスタイル3")
            Me.columnfontスタイル4 = MyBase.Columns("fontスタイル4")
            Me.columnfontスタイル5 = MyBase.Columns("fontスタイル5")
            Me.columnfontスタイル6 = MyBase.Columns("fontスタイル6")
            Me.columnfontスタイル7 = MyBase.Columns("fontスタイル7")
            Me.columnfontスタイル8 = MyBase.Columns("fontスタイル8")
            Me.columnfontサイズ見出し = MyBase.Columns("fontサイズ見出し")
            Me.columnfontサイズ1 = MyBase.Columns("fontサイズ1")
            Me.columnfontサイズ2 = MyBase.Columns("fontサイズ2")
            Me.columnfontサイズ3 = MyBase.Columns("fontサイズ3")
            Me.columnfontサイズ4 = MyBase.Columns("fontサイズ4")
            Me.columnfontサイズ5 = MyBase.Columns("fontサイズ5")
            Me.columnfontサイズ6 = MyBase.Columns("fontサイズ6")
            Me.columnfontサイズ7 = MyBase.Columns("fontサイズ7")
            Me.columnfontサイズ8 = MyBase.Columns("fontサイズ8")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnラベル名 = New Global.System.Data.DataColumn("ラベル名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnラベル名)
            Me.column用紙 = New Global.System.Data.DataColumn("用紙", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用紙)
            Me.column用紙向き = New Global.System.Data.DataColumn("用紙向き", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用紙向き)
            Me.columnラベル列数 = New Global.System.Data.DataColumn("ラベル列数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnラベル列数)
            Me.columnラベル段数 = New Global.System.Data.DataColumn("ラベル段数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnラベル段数)
            Me.columnラベル行数 = New Global.System.Data.DataColumn("ラベル行数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnラベル行数)
            Me.column見出し幅 = New Global.System.Data.DataColumn("見出し幅", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column見出し幅)
            Me.column罫線外枠 = New Global.System.Data.DataColumn("罫線外枠", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column罫線外枠)
            Me.column罫線縦区切り = New Global.System.Data.DataColumn("罫線縦区切り", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column罫線縦区切り)
            Me.column罫線行区切り = New Global.System.Data.DataColumn("罫線行区切り", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column罫線行区切り)
            Me.column左マージン = New Global.System.Data.DataColumn("左マージン", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column左マージン)
            Me.column上マージン = New Global.System.Data.DataColumn("上マージン", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上マージン)
            Me.columnラベル幅 = New Global.System.Data.DataColumn("ラベル幅", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnラベル幅)
            Me.columnラベル高 = New Global.System.Data.DataColumn("ラベル高", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnラベル高)
            Me.columnラベル間隔横 = New Global.System.Data.DataColumn("ラベル間隔横", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnラベル間隔横)
            Me.columnラベル間隔縦 = New Global.System.Data.DataColumn("ラベル間隔縦", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnラベル間隔縦)
            Me.column見出し1 = New Global.System.Data.DataColumn("見出し1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column見出し1)
            Me.column見出し2 = New Global.System.Data.DataColumn("見出し2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column見出し2)
            Me.column見出し3 = New Global.System.Data.DataColumn("見出し3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column見出し3)
            Me.column見出し4 = New Global.System.Data.DataColumn("見出し4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column見出し4)
            Me.column見出し5 = New Global.System.Data.DataColumn("見出し5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column見出し5)
            Me.column見出し6 = New Global.System.Data.DataColumn("見出し6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column見出し6)
            Me.column見出し7 = New Global.System.Data.DataColumn("見出し7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column見出し7)
            Me.column見出し8 = New Global.System.Data.DataColumn("見出し8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column見出し8)
            Me.column項目ID1 = New Global.System.Data.DataColumn("項目ID1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目ID1)
            Me.column項目ID2 = New Global.System.Data.DataColumn("項目ID2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目ID2)
            Me.column項目ID3 = New Global.System.Data.DataColumn("項目ID3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目ID3)
            Me.column項目ID4 = New Global.System.Data.DataColumn("項目ID4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目ID4)
            Me.column項目ID5 = New Global.System.Data.DataColumn("項目ID5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目ID5)
            Me.column項目ID6 = New Global.System.Data.DataColumn("項目ID6", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目ID6)
            Me.column項目ID7 = New Global.System.Data.DataColumn("項目ID7", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目ID7)
            Me.column項目ID8 = New Global.System.Data.DataColumn("項目ID8", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column項目ID8)
            Me.columnfont名見出し = New Global.System.Data.DataColumn("font名見出し", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfont名見出し)
            Me.columnfont名1 = New Global.System.Data.DataColumn("font名1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfont名1)
            Me.columnfont名2 = New Global.System.Data.DataColumn("font名2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfont名2)
            Me.columnfont名3 = New Global.System.Data.DataColumn("font名3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfont名3)
            Me.columnfont名4 = New Global.System.Data.DataColumn("font名4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfont名4)
            Me.columnfont名5 = New Global.System.Data.DataColumn("font名5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfont名5)
            Me.columnfont名6 = New Global.System.Data.DataColumn("font名6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfont名6)
            Me.columnfont名7 = New Global.System.Data.DataColumn("font名7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfont名7)
            Me.columnfont名8 = New Global.System.Data.DataColumn("font名8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfont名8)
            Me.columnfontスタイル見出し = New Global.System.Data.DataColumn("fontスタイル見出し", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontスタイル見出し)
            Me.columnfontスタイル1 = New Global.System.Data.DataColumn("fontスタイル1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontスタイル1)
            Me.columnfontスタイル2 = New Global.System.Data.DataColumn("fontスタイル2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontスタイル2)
            Me.columnfontスタイル3 = New Global.System.Data.DataColumn("fontスタイル3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontスタイル3)
            Me.columnfontスタイル4 = New Global.System.Data.DataColumn("fontスタイル4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontスタイル4)
            Me.columnfontスタイル5 = New Global.System.Data.DataColumn("fontスタイル5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontスタイル5)
            Me.columnfontスタイル6 = New Global.System.Data.DataColumn("fontスタイル6", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontスタイル6)
            Me.columnfontスタイル7 = New Global.System.Data.DataColumn("fontスタイル7", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontスタイル7)
            Me.columnfontスタイル8 = New Global.System.Data.DataColumn("fontスタイル8", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontスタイル8)
            Me.columnfontサイズ見出し = New Global.System.Data.DataColumn("fontサイズ見出し", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontサイズ見出し)
            Me.columnfontサイズ1 = New Global.System.Data.DataColumn("fontサイズ1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontサイズ1)
            Me.columnfontサイズ2 = New Global.System.Data.DataColumn("fontサイズ2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontサイズ2)
            Me.columnfontサイズ3 = New Global.System.Data.DataColumn("fontサイズ3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontサイズ3)
            Me.columnfontサイズ4 = New Global.System.Data.DataColumn("fontサイズ4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontサイズ4)
            Me.columnfontサイズ5 = New Global.System.Data.DataColumn("fontサイズ5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontサイズ5)
            Me.columnfontサイズ6 = New Global.System.Data.DataColumn("fontサイズ6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontサイズ6)
            Me.columnfontサイズ7 = New Global.System.Data.DataColumn("fontサイズ7", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontサイズ7)
            Me.columnfontサイズ8 = New Global.System.Data.DataColumn("fontサイズ8", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfontサイズ8)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnラベル名}, true))
            Me.columnラベル名.AllowDBNull = false
            Me.columnラベル名.Unique = true
            Me.columnラベル名.MaxLength = 40
            Me.column見出し1.MaxLength = 20
            Me.column見出し2.MaxLength = 20
            Me.column見出し3.MaxLength = 20
            Me.column見出し4.MaxLength = 20
            Me.column見出し5.MaxLength = 20
            Me.column見出し6.MaxLength = 20
            Me.column見出し7.MaxLength = 20
            Me.column見出し8.MaxLength = 20
            Me.columnfont名見出し.MaxLength = 50
            Me.columnfont名1.MaxLength = 50
            Me.columnfont名2.MaxLength = 50
            Me.columnfont名3.MaxLength = 50
            Me.columnfont名4.MaxLength = 50
            Me.columnfont名5.MaxLength = 50
            Me.columnfont名6.MaxLength = 50
            Me.columnfont名7.MaxLength = 50
            Me.columnfont名8.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMラベル定義Row() As Mラベル定義Row
            Return CType(Me.NewRow,Mラベル定義Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Mラベル定義Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Mラベル定義Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Mラベル定義RowChangedEvent) Is Nothing) Then
                RaiseEvent Mラベル定義RowChanged(Me, New Mラベル定義RowChangeEvent(CType(e.Row,Mラベル定義Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Mラベル定義RowChangingEvent) Is Nothing) Then
                RaiseEvent Mラベル定義RowChanging(Me, New Mラベル定義RowChangeEvent(CType(e.Row,Mラベル定義Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Mラベル定義RowDeletedEvent) Is Nothing) Then
                RaiseEvent Mラベル定義RowDeleted(Me, New Mラベル定義RowChangeEvent(CType(e.Row,Mラベル定義Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Mラベル定義RowDeletingEvent) Is Nothing) Then
                RaiseEvent Mラベル定義RowDeleting(Me, New Mラベル定義RowChangeEvent(CType(e.Row,Mラベル定義Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMラベル定義Row(ByVal row As Mラベル定義Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SpecimenDataSet = New SpecimenDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Mラベル定義DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Q標本サムネイルDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column整理番号 As Global.System.Data.DataColumn
        
        Private column数字整理番号 As Global.System.Data.DataColumn
        
        Private column分類CD As Global.System.Data.DataColumn
        
        Private column属CD As Global.System.Data.DataColumn
        
        Private column種CD As Global.System.Data.DataColumn
        
        Private column採取日 As Global.System.Data.DataColumn
        
        Private column大きさ As Global.System.Data.DataColumn
        
        Private column写真パス As Global.System.Data.DataColumn
        
        Private column所在地名 As Global.System.Data.DataColumn
        
        Private column産地CD As Global.System.Data.DataColumn
        
        Private column産地名称 As Global.System.Data.DataColumn
        
        Private column時代区分 As Global.System.Data.DataColumn
        
        Private column時代名称 As Global.System.Data.DataColumn
        
        Private column時代 As Global.System.Data.DataColumn
        
        Private column地層 As Global.System.Data.DataColumn
        
        Private column産地住所 As Global.System.Data.DataColumn
        
        Private column分類名 As Global.System.Data.DataColumn
        
        Private columnM属名_学名 As Global.System.Data.DataColumn
        
        Private columnM属名_日本語表記 As Global.System.Data.DataColumn
        
        Private column上位分類学名 As Global.System.Data.DataColumn
        
        Private column上位分類和名 As Global.System.Data.DataColumn
        
        Private columnM種名_学名 As Global.System.Data.DataColumn
        
        Private columnM種名_日本語表記 As Global.System.Data.DataColumn
        
        Private column和名 As Global.System.Data.DataColumn
        
        Private column命名者 As Global.System.Data.DataColumn
        
        Private column採取者 As Global.System.Data.DataColumn
        
        Private column選択マーク1 As Global.System.Data.DataColumn
        
        Private column選択マーク2 As Global.System.Data.DataColumn
        
        Private column選択マーク3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q標本サムネイル"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 整理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column整理番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 数字整理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column数字整理番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分類CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column分類CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 属CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column属CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 種CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column種CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 採取日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column採取日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 大きさColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column大きさ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 写真パスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column写真パス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 所在地名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column所在地名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 産地CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column産地CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 産地名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column産地名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 時代区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column時代区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 時代名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column時代名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 時代Column() As Global.System.Data.DataColumn
            Get
                Return Me.column時代
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 地層Column() As Global.System.Data.DataColumn
            Get
                Return Me.column地層
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 産地住所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column産地住所
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分類名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column分類名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M属名_学名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM属名_学名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M属名_日本語表記Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM属名_日本語表記
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 上位分類学名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column上位分類学名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 上位分類和名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column上位分類和名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M種名_学名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM種名_学名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M種名_日本語表記Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM種名_日本語表記
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 和名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column和名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 命名者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column命名者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 採取者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column採取者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 選択マーク1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択マーク1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 選択マーク2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択マーク2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 選択マーク3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択マーク3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q標本サムネイルRow
            Get
                Return CType(Me.Rows(index),Q標本サムネイルRow)
            End Get
        End Property
        
        Public Event Q標本サムネイルRowChanging As Q標本サムネイルRowChangeEventHandler
        
        Public Event Q標本サムネイルRowChanged As Q標本サムネイルRowChangeEventHandler
        
        Public Event Q標本サムネイルRowDeleting As Q標本サムネイルRowChangeEventHandler
        
        Public Event Q標本サムネイルRowDeleted As Q標本サムネイルRowChangeEventHandler
        
    End Class
    
End Class
