Option Strict Off
Option Explicit On

Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q分類別標本数DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQ分類別標本数Row(ByVal 分類CD As Integer, ByVal 分類名 As String, ByVal 標本数 As Integer) As Q分類別標本数Row
            Dim rowQ分類別標本数Row As Q分類別標本数Row = CType(Me.NewRow,Q分類別標本数Row)
            Dim columnValuesArray() As Object = New Object() {分類CD, 分類名, 標本数}
            rowQ分類別標本数Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ分類別標本数Row)
            Return rowQ分類別標本数Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q分類別標本数DataTable = CType(MyBase.Clone,Q分類別標本数DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q分類別標本数DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column分類CD = MyBase.Columns("分類CD")
            Me.column分類名 = MyBase.Columns("分類名")
            Me.column標本数 = MyBase.Columns("標本数")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column分類CD = New Global.System.Data.DataColumn("分類CD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類CD)
            Me.column分類名 = New Global.System.Data.DataColumn("分類名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類名)
            Me.column標本数 = New Global.System.Data.DataColumn("標本数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標本数)
            Me.column分類名.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQ分類別標本数Row() As Q分類別標本数Row
            Return CType(Me.NewRow,Q分類別標本数Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q分類別標本数Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q分類別標本数Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q分類別標本数RowChangedEvent) Is Nothing) Then
                RaiseEvent Q分類別標本数RowChanged(Me, New Q分類別標本数RowChangeEvent(CType(e.Row,Q分類別標本数Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q分類別標本数RowChangingEvent) Is Nothing) Then
                RaiseEvent Q分類別標本数RowChanging(Me, New Q分類別標本数RowChangeEvent(CType(e.Row,Q分類別標本数Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q分類別標本数RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q分類別標本数RowDeleted(Me, New Q分類別標本数RowChangeEvent(CType(e.Row,Q分類別標本数Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q分類別標本数RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q分類別標本数RowDeleting(Me, New Q分類別標本数RowChangeEvent(CType(e.Row,Q分類別標本数Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQ分類別標本数Row(ByVal row As Q分類別標本数Row)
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
            attribute2.FixedValue = "Q分類別標本数DataTable"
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
    Partial Public Class Mラベル定義DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnラベル名 As Global.System.Data.DataColumn
        
        Private column用紙 As Global.System.Data.DataColumn
        
        Private column用紙向き As Global.System.Data.DataColumn
        
        Private columnラベル列数 As Global.System.Data.DataColumn
        
        Private columnラベル段数 As Global.System.Data.DataColumn
        
        Private columnラベル行数 As Global.System.Data.DataColumn
        
        Private column見出し幅 As Global.System.Data.DataColumn
        
        Private column罫線外枠 As Global.System.Data.DataColumn
        
        Private column罫線縦区切り As Global.System.Data.DataColumn
        
        Private column罫線行区切り As Global.System.Data.DataColumn
        
        Private column左マージン As Global.System.Data.DataColumn
        
        Private column上マージン As Global.System.Data.DataColumn
        
        Private columnラベル幅 As Global.System.Data.DataColumn
        
        Private columnラベル高 As Global.System.Data.DataColumn
        
        Private columnラベル間隔横 As Global.System.Data.DataColumn
        
        Private columnラベル間隔縦 As Global.System.Data.DataColumn
        
        Private column見出し1 As Global.System.Data.DataColumn
        
        Private column見出し2 As Global.System.Data.DataColumn
        
        Private column見出し3 As Global.System.Data.DataColumn
        
        Private column見出し4 As Global.System.Data.DataColumn
        
        Private column見出し5 As Global.System.Data.DataColumn
        
        Private column見出し6 As Global.System.Data.DataColumn
        
        Private column見出し7 As Global.System.Data.DataColumn
        
        Private column見出し8 As Global.System.Data.DataColumn
        
        Private column項目ID1 As Global.System.Data.DataColumn
        
        Private column項目ID2 As Global.System.Data.DataColumn
        
        Private column項目ID3 As Global.System.Data.DataColumn
        
        Private column項目ID4 As Global.System.Data.DataColumn
        
        Private column項目ID5 As Global.System.Data.DataColumn
        
        Private column項目ID6 As Global.System.Data.DataColumn
        
        Private column項目ID7 As Global.System.Data.DataColumn
        
        Private column項目ID8 As Global.System.Data.DataColumn
        
        Private columnfont名見出し As Global.System.Data.DataColumn
        
        Private columnfont名1 As Global.System.Data.DataColumn
        
        Private columnfont名2 As Global.System.Data.DataColumn
        
        Private columnfont名3 As Global.System.Data.DataColumn
        
        Private columnfont名4 As Global.System.Data.DataColumn
        
        Private columnfont名5 As Global.System.Data.DataColumn
        
        Private columnfont名6 As Global.System.Data.DataColumn
        
        Private columnfont名7 As Global.System.Data.DataColumn
        
        Private columnfont名8 As Global.System.Data.DataColumn
        
        Private columnfontスタイル見出し As Global.System.Data.DataColumn
        
        Private columnfontスタイル1 As Global.System.Data.DataColumn
        
        Private columnfontスタイル2 As Global.System.Data.DataColumn
        
        Private columnfontスタイル3 As Global.System.Data.DataColumn
        
        Private columnfontスタイル4 As Global.System.Data.DataColumn
        
        Private columnfontスタイル5 As Global.System.Data.DataColumn
        
        Private columnfontスタイル6 As Global.System.Data.DataColumn
        
        Private columnfontスタイル7 As Global.System.Data.DataColumn
        
        Private columnfontスタイル8 As Global.System.Data.DataColumn
        
        Private columnfontサイズ見出し As Global.System.Data.DataColumn
        
        Private columnfontサイズ1 As Global.System.Data.DataColumn
        
        Private columnfontサイズ2 As Global.System.Data.DataColumn
        
        Private columnfontサイズ3 As Global.System.Data.DataColumn
        
        Private columnfontサイズ4 As Global.System.Data.DataColumn
        
        Private columnfontサイズ5 As Global.System.Data.DataColumn
        
        Private columnfontサイズ6 As Global.System.Data.DataColumn
        
        Private columnfontサイズ7 As Global.System.Data.DataColumn
        
        Private columnfontサイズ8 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Mラベル定義"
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
        Public ReadOnly Property ラベル名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnラベル名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 用紙Column() As Global.System.Data.DataColumn
            Get
                Return Me.column用紙
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 用紙向きColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column用紙向き
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ラベル列数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnラベル列数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ラベル段数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnラベル段数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ラベル行数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnラベル行数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 見出し幅Column() As Global.System.Data.DataColumn
            Get
                Return Me.column見出し幅
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 罫線外枠Column() As Global.System.Data.DataColumn
            Get
                Return Me.column罫線外枠
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 罫線縦区切りColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column罫線縦区切り
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 罫線行区切りColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column罫線行区切り
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 左マージンColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column左マージン
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 上マージンColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column上マージン
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ラベル幅Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnラベル幅
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ラベル高Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnラベル高
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ラベル間隔横Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnラベル間隔横
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ラベル間隔縦Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnラベル間隔縦
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 見出し1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column見出し1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 見出し2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column見出し2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 見出し3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column見出し3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 見出し4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column見出し4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 見出し5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column見出し5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 見出し6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column見出し6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 見出し7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column見出し7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 見出し8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column見出し8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目ID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目ID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目ID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目ID2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目ID3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目ID3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目ID4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目ID4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目ID5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目ID5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目ID6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目ID6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目ID7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目ID7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 項目ID8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目ID8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property font名見出しColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfont名見出し
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property font名1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfont名1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property font名2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfont名2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property font名3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfont名3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property font名4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfont名4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property font名5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfont名5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property font名6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfont名6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property font名7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfont名7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property font名8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfont名8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontスタイル見出しColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontスタイル見出し
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontスタイル1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontスタイル1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontスタイル2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontスタイル2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontスタイル3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontスタイル3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontスタイル4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontスタイル4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontスタイル5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontスタイル5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontスタイル6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontスタイル6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontスタイル7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontスタイル7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontスタイル8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontスタイル8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontサイズ見出しColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontサイズ見出し
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontサイズ1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontサイズ1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontサイズ2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontサイズ2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontサイズ3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontサイズ3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontサイズ4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontサイズ4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontサイズ5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontサイズ5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontサイズ6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontサイズ6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontサイズ7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontサイズ7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontサイズ8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfontサイズ8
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Mラベル定義Row
            Get
                Return CType(Me.Rows(index),Mラベル定義Row)
            End Get
        End Property
        
        Public Event Mラベル定義RowChanging As Mラベル定義RowChangeEventHandler
        
        Public Event Mラベル定義RowChanged As Mラベル定義RowChangeEventHandler
        
        Public Event Mラベル定義RowDeleting As Mラベル定義RowChangeEventHandler
        
        Public Event Mラベル定義RowDeleted As Mラベル定義RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMラベル定義Row(ByVal row As Mラベル定義Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMラベル定義Row( _
                    ByVal ラベル名 As String,  _
                    ByVal 用紙 As Short,  _
                    ByVal 用紙向き As Short,  _
                    ByVal ラベル列数 As Short,  _
                    ByVal ラベル段数 As Short,  _
                    ByVal ラベル行数 As Short,  _
                    ByVal 見出し幅 As Single,  _
                    ByVal 罫線外枠 As Single,  _
                    ByVal 罫線縦区切り As Single,  _
                    ByVal 罫線行区切り As Single,  _
                    ByVal 左マージン As Single,  _
                    ByVal 上マージン As Single,  _
                    ByVal ラベル幅 As Single,  _
                    ByVal ラベル高 As Single,  _
                    ByVal ラベル間隔横 As Single,  _
                    ByVal ラベル間隔縦 As Single,  _
                    ByVal 見出し1 As String,  _
                    ByVal 見出し2 As String,  _
                    ByVal 見出し3 As String,  _
                    ByVal 見出し4 As String,  _
                    ByVal 見出し5 As String,  _
                    ByVal 見出し6 As String,  _
                    ByVal 見出し7 As String,  _
                    ByVal 見出し8 As String,  _
                    ByVal 項目ID1 As Short,  _
                    ByVal 項目ID2 As Short,  _
                    ByVal 項目ID3 As Short,  _
                    ByVal 項目ID4 As Short,  _
                    ByVal 項目ID5 As Short,  _
                    ByVal 項目ID6 As Short,  _
                    ByVal 項目ID7 As Short,  _
                    ByVal 項目ID8 As Short,  _
                    ByVal font名見出し As String,  _
                    ByVal font名1 As String,  _
                    ByVal font名2 As String,  _
                    ByVal font名3 As String,  _
                    ByVal font名4 As String,  _
                    ByVal font名5 As String,  _
                    ByVal font名6 As String,  _
                    ByVal font名7 As String,  _
                    ByVal font名8 As String,  _
                    ByVal fontスタイル見出し As Short,  _
                    ByVal fontスタイル1 As Short,  _
                    ByVal fontスタイル2 As Short,  _
                    ByVal fontスタイル3 As Short,  _
                    ByVal fontスタイル4 As Short,  _
                    ByVal fontスタイル5 As Short,  _
                    ByVal fontスタイル6 As Short,  _
                    ByVal fontスタイル7 As Short,  _
                    ByVal fontスタイル8 As Short,  _
                    ByVal fontサイズ見出し As Single,  _
                    ByVal fontサイズ1 As Single,  _
                    ByVal fontサイズ2 As Single,  _
                    ByVal fontサイズ3 As Single,  _
                    ByVal fontサイズ4 As Single,  _
                    ByVal fontサイズ5 As Single,  _
                    ByVal fontサイズ6 As Single,  _
                    ByVal fontサイズ7 As Single,  _
                    ByVal fontサイズ8 As Single) As Mラベル定義Row
            Dim rowMラベル定義Row As Mラベル定義Row = CType(Me.NewRow,Mラベル定義Row)
            Dim columnValuesArray() As Object = New Object() {ラベル名, 用紙, 用紙向き, ラベル列数, ラベル段数, ラベル行数, 見出し幅, 罫線外枠, 罫線縦区切り, 罫線行区切り, 左マージン, 上マージン, ラベル幅, ラベル高, ラベル間隔横, ラベル間隔縦, 見出し1, 見出し2, 見出し3, 見出し4, 見出し5, 見出し6, 見出し7, 見出し8, 項目ID1, 項目ID2, 項目ID3, 項目ID4, 項目ID5, 項目ID6, 項目ID7, 項目ID8, font名見出し, font名1, font名2, font名3, _
                    font名4, font名5, font名6, font名7, font名8, fontスタイル見出し, fontスタイル1, fontスタイル2, fontスタイル3, fontスタイル4, fontスタイル5, fontスタイル6, fontスタイル7, fontスタイル8, fontサイズ見出し, fontサイズ1, fontサイズ2, fontサイズ3, fontサイズ4, fontサイズ5, fontサイズ6, fontサイズ7, fontサイズ8}
            rowMラベル定義Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowMラベル定義Row)
            Return rowMラベル定義Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByラベル名(ByVal ラベル名 As String) As Mラベル定義Row
            Return CType(Me.Rows.Find(New Object() {ラベル名}),Mラベル定義Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Mラベル定義DataTable = CType(MyBase.Clone,Mラベル定義DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Mラベル定義DataTable()
        End Function
        
    End Class
    
End Class
