Option Strict Off
Option Explicit On

Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q図鑑2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q図鑑2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column整理番号 = _
                MyBase.Columns("整理番号")
            Me.column分類CD = _
                MyBase.Columns("分類CD")
            Me.column属CD = _
                MyBase.Columns("属CD")
            Me.column種CD = _
                MyBase.Columns("種CD")
            Me.column採取日 = _
                MyBase.Columns("採取日")
            Me.column産地CD = _
                MyBase.Columns("産地CD")
            Me.column産出場所詳細 = _
                MyBase.Columns("産出場所詳細")
            Me.column大きさ = _
                MyBase.Columns("大きさ")
            Me.column産状特徴 = _
                MyBase.Columns("産状特徴")
            Me.column備考 = _
                MyBase.Columns("備考")
            Me.column写真パス = _
                MyBase.Columns("写真パス")
            Me.column採取者 = _
                MyBase.Columns("採取者")
            Me.column選択マーク1 = _
                MyBase.Columns("選択マーク1")
            Me.column選択マーク2 = _
                MyBase.Columns("選択マーク2")
            Me.column選択マーク3 = _
                MyBase.Columns("選択マーク3")
            Me.column写真パス2 = _
                MyBase.Columns("写真パス2")
            Me.column写真パス3 = _
                MyBase.Columns("写真パス3")
            Me.column分類名 = _
                MyBase.Columns("分類名")
            Me.column分類学的位置 = _
                MyBase.Columns("分類学的位置")
            Me.columnM種名_学名 = _
                MyBase.Columns("M種名_学名")
            Me.columnM種名_日本語表記 = _
                MyBase.Columns("M種名_日本語表記")
            Me.column命名者 = _
                MyBase.Columns("命名者")
            Me.columnM属名_学名 = _
                MyBase.Columns("M属名_学名")
            Me.columnM属名_日本語表記 = _
                MyBase.Columns("M属名_日本語表記")
            Me.column上位分類学名 = _
                MyBase.Columns("上位分類学名")
            Me.column上位分類和名 = _
                MyBase.Columns("上位分類和名")
            Me.column所在地名 = _
                MyBase.Columns("所在地名")
            Me.column時代名称 = _
                MyBase.Columns("時代名称")
            Me.column産地名称 = _
                MyBase.Columns("産地名称")
            Me.column時代区分 = _
                MyBase.Columns("時代区分")
            Me.column時代 = _
                MyBase.Columns("時代")
            Me.column地層 = _
                MyBase.Columns("地層")
            Me.column解説 = _
                MyBase.Columns("解説")
            Me.column種解説 = _
                MyBase.Columns("種解説")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column整理番号 = New Global.System.Data.DataColumn("整理番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column整理番号)
            Me.column分類CD = New Global.System.Data.DataColumn("分類CD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類CD)
            Me.column属CD = New Global.System.Data.DataColumn("属CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column属CD)
            Me.column種CD = New Global.System.Data.DataColumn("種CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種CD)
            Me.column採取日 = New Global.System.Data.DataColumn("採取日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column採取日)
            Me.column産地CD = New Global.System.Data.DataColumn("産地CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column産地CD)
            Me.column産出場所詳細 = New Global.System.Data.DataColumn("産出場所詳細", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column産出場所詳細)
            Me.column大きさ = New Global.System.Data.DataColumn("大きさ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大きさ)
            Me.column産状特徴 = New Global.System.Data.DataColumn("産状特徴", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column産状特徴)
            Me.column備考 = New Global.System.Data.DataColumn("備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考)
            Me.column写真パス = New Global.System.Data.DataColumn("写真パス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column写真パス)
            Me.column採取者 = New Global.System.Data.DataColumn("採取者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column採取者)
            Me.column選択マーク1 = New Global.System.Data.DataColumn("選択マーク1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択マーク1)
            Me.column選択マーク2 = New Global.System.Data.DataColumn("選択マーク2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択マーク2)
            Me.column選択マーク3 = New Global.System.Data.DataColumn("選択マーク3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択マーク3)
            Me.column写真パス2 = New Global.System.Data.DataColumn("写真パス2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column写真パス2)
            Me.column写真パス3 = New Global.System.Data.DataColumn("写真パス3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column写真パス3)
            Me.column分類名 = New Global.System.Data.DataColumn("分類名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類名)
            Me.column分類学的位置 = New Global.System.Data.DataColumn("分類学的位置", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類学的位置)
            Me.columnM種名_学名 = New Global.System.Data.DataColumn("M種名_学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM種名_学名)
            Me.columnM種名_日本語表記 = New Global.System.Data.DataColumn("M種名_日本語表記", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM種名_日本語表記)
            Me.column命名者 = New Global.System.Data.DataColumn("命名者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column命名者)
            Me.columnM属名_学名 = New Global.System.Data.DataColumn("M属名_学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM属名_学名)
            Me.columnM属名_日本語表記 = New Global.System.Data.DataColumn("M属名_日本語表記", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM属名_日本語表記)
            Me.column上位分類学名 = New Global.System.Data.DataColumn("上位分類学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上位分類学名)
            Me.column上位分類和名 = New Global.System.Data.DataColumn("上位分類和名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上位分類和名)
            Me.column所在地名 = New Global.System.Data.DataColumn("所在地名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所在地名)
            Me.column時代名称 = New Global.System.Data.DataColumn("時代名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時代名称)
            Me.column産地名称 = New Global.System.Data.DataColumn("産地名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column産地名称)
            Me.column時代区分 = New Global.System.Data.DataColumn("時代区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時代区分)
            Me.column時代 = New Global.System.Data.DataColumn("時代", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時代)
            Me.column地層 = New Global.System.Data.DataColumn("地層", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column地層)
            Me.column解説 = New Global.System.Data.DataColumn("解説", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column解説)
            Me.column種解説 = New Global.System.Data.DataColumn("種解説", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種解説)
            Me.column整理番号.MaxLength = 11
            Me.column産地CD.MaxLength = 10
            Me.column産出場所詳細.MaxLength = 50
            Me.column大きさ.MaxLength = 50
            Me.column産状特徴.MaxLength = 536870910
            Me.column備考.MaxLength = 536870910
            Me.column写真パス.MaxLength = 255
            Me.column採取者.MaxLength = 20
            Me.column写真パス2.MaxLength = 255
            Me.column写真パス3.MaxLength = 255
            Me.column分類名.MaxLength = 12
            Me.column分類学的位置.MaxLength = 20
            Me.columnM種名_学名.MaxLength = 40
            Me.columnM種名_日本語表記.MaxLength = 30
            Me.column命名者.MaxLength = 40
            Me.columnM属名_学名.MaxLength = 30
            Me.columnM属名_日本語表記.MaxLength = 30
            Me.column上位分類学名.MaxLength = 50
            Me.column上位分類和名.MaxLength = 50
            Me.column所在地名.MaxLength = 8
            Me.column時代名称.MaxLength = 20
            Me.column産地名称.MaxLength = 20
            Me.column時代.MaxLength = 50
            Me.column地層.MaxLength = 50
            Me.column解説.ReadOnly = true
            Me.column解説.MaxLength = 255
            Me.column種解説.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQ図鑑2Row() As Q図鑑2Row
            Return CType(Me.NewRow,Q図鑑2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q図鑑2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q図鑑2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q図鑑2RowChangedEvent) Is Nothing) Then
                RaiseEvent Q図鑑2RowChanged(Me, New Q図鑑2RowChangeEvent(CType(e.Row,Q図鑑2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q図鑑2RowChangingEvent) Is Nothing) Then
                RaiseEvent Q図鑑2RowChanging(Me, New Q図鑑2RowChangeEvent(CType(e.Row,Q図鑑2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q図鑑2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q図鑑2RowDeleted(Me, New Q図鑑2RowChangeEvent(CType(e.Row,Q図鑑2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q図鑑2RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q図鑑2RowDeleting(Me, New Q図鑑2RowChangeEvent(CType(e.Row,Q図鑑2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQ図鑑2Row(ByVal row As Q図鑑2Row)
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
            attribute2.FixedValue = "Q図鑑2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Q標本リストDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnExpr1000 As Global.System.Data.DataColumn
        
        Private column分類名 As Global.System.Data.DataColumn
        
        Private column属CD As Global.System.Data.DataColumn
        
        Private columnM属名_学名 As Global.System.Data.DataColumn
        
        Private columnM属名_日本語表記 As Global.System.Data.DataColumn
        
        Private column種CD As Global.System.Data.DataColumn
        
        Private columnM種名_学名 As Global.System.Data.DataColumn
        
        Private columnM種名_日本語表記 As Global.System.Data.DataColumn
        
        Private column標本数 As Global.System.Data.DataColumn
        
        Private column分類CD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q標本リスト"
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
        Public ReadOnly Property Expr1000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分類名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column分類名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 属CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column属CD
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
        Public ReadOnly Property 種CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column種CD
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
        Public ReadOnly Property 標本数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column標本数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分類CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column分類CD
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q標本リストRow
            Get
                Return CType(Me.Rows(index),Q標本リストRow)
            End Get
        End Property
        
        Public Event Q標本リストRowChanging As Q標本リストRowChangeEventHandler
        
        Public Event Q標本リストRowChanged As Q標本リストRowChangeEventHandler
        
        Public Event Q標本リストRowDeleting As Q標本リストRowChangeEventHandler
        
        Public Event Q標本リストRowDeleted As Q標本リストRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQ標本リストRow(ByVal row As Q標本リストRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQ標本リストRow(ByVal Expr1000 As Integer, ByVal 分類名 As String, ByVal 属CD As Short, ByVal M属名_学名 As String, ByVal M属名_日本語表記 As String, ByVal 種CD As Short, ByVal M種名_学名 As String, ByVal M種名_日本語表記 As String, ByVal 標本数 As Integer, ByVal 分類CD As Integer) As Q標本リストRow
            Dim rowQ標本リストRow As Q標本リストRow = CType(Me.NewRow,Q標本リストRow)
            Dim columnValuesArray() As Object = New Object() {Expr1000, 分類名, 属CD, M属名_学名, M属名_日本語表記, 種CD, M種名_学名, M種名_日本語表記, 標本数, 分類CD}
            rowQ標本リストRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ標本リストRow)
            Return rowQ標本リストRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q標本リストDataTable = CType(MyBase.Clone,Q標本リストDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q標本リストDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnExpr1000 = MyBase.Columns("Expr1000")
            Me.column分類名 = MyBase.Columns("分類名")
            Me.column属CD = MyBase.Columns("属CD")
            Me.columnM属名_学名 = MyBase.Columns("M属名_学名")
            Me.columnM属名_日本語表記 = MyBase.Columns("M属名_日本語表記")
            Me.column種CD = MyBase.Columns("種CD")
            Me.columnM種名_学名 = MyBase.Columns("M種名_学名")
            Me.columnM種名_日本語表記 = MyBase.Columns("M種名_日本語表記")
            Me.column標本数 = MyBase.Columns("標本数")
            Me.column分類CD = MyBase.Columns("分類CD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnExpr1000 = New Global.System.Data.DataColumn("Expr1000", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1000)
            Me.column分類名 = New Global.System.Data.DataColumn("分類名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類名)
            Me.column属CD = New Global.System.Data.DataColumn("属CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column属CD)
            Me.columnM属名_学名 = New Global.System.Data.DataColumn("M属名_学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM属名_学名)
            Me.columnM属名_日本語表記 = New Global.System.Data.DataColumn("M属名_日本語表記", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM属名_日本語表記)
            Me.column種CD = New Global.System.Data.DataColumn("種CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種CD)
            Me.columnM種名_学名 = New Global.System.Data.DataColumn("M種名_学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM種名_学名)
            Me.columnM種名_日本語表記 = New Global.System.Data.DataColumn("M種名_日本語表記", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM種名_日本語表記)
            Me.column標本数 = New Global.System.Data.DataColumn("標本数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標本数)
            Me.column分類CD = New Global.System.Data.DataColumn("分類CD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類CD)
            Me.column分類名.MaxLength = 12
            Me.columnM属名_学名.MaxLength = 30
            Me.columnM属名_日本語表記.MaxLength = 30
            Me.columnM種名_学名.MaxLength = 40
            Me.columnM種名_日本語表記.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQ標本リストRow() As Q標本リストRow
            Return CType(Me.NewRow,Q標本リストRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q標本リストRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q標本リストRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q標本リストRowChangedEvent) Is Nothing) Then
                RaiseEvent Q標本リストRowChanged(Me, New Q標本リストRowChangeEvent(CType(e.Row,Q標本リストRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q標本リストRowChangingEvent) Is Nothing) Then
                RaiseEvent Q標本リストRowChanging(Me, New Q標本リストRowChangeEvent(CType(e.Row,Q標本リストRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q標本リストRowDeletedEvent) Is Nothing) Then
                RaiseEvent Q標本リストRowDeleted(Me, New Q標本リストRowChangeEvent(CType(e.Row,Q標本リストRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q標本リストRowDeletingEvent) Is Nothing) Then
                RaiseEvent Q標本リストRowDeleting(Me, New Q標本リストRowChangeEvent(CType(e.Row,Q標本リストRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQ標本リストRow(ByVal row As Q標本リストRow)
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
            attribute2.FixedValue = "Q標本リストDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
