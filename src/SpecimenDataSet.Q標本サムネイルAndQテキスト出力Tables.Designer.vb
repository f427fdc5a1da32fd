Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q標本サムネイルDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQ標本サムネイルRow(ByVal row As Q標本サムネイルRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQ標本サムネイルRow(ByVal 整理番号 As String, ByVal 数字整理番号 As Double, ByVal 分類CD As Integer, ByVal 属CD As Short, ByVal 種CD As Short, ByVal 採取日 As Date, ByVal 大きさ As String, ByVal 写真パス As String, ByVal 所在地名 As String, ByVal 産地CD As String, ByVal 産地名称 As String, ByVal 時代区分 As Short, ByVal 時代名称 As String, ByVal 時代 As String, ByVal 地層 As String, ByVal 産地住所 As String, ByVal 分類名 As String, ByVal M属名_学名 As String, ByVal M属名_日本語表記 As String, ByVal 上位分類学名 As String, ByVal 上位分類和名 As String, ByVal M種名_学名 As String, ByVal M種名_日本語表記 As String, ByVal 和名 As String, ByVal 命名者 As String, ByVal 採取者 As String, ByVal 選択マーク1 As Boolean, ByVal 選択マーク2 As Boolean, ByVal 選択マーク3 As Boolean) As Q標本サムネイルRow
            Dim rowQ標本サムネイルRow As Q標本サムネイルRow = CType(Me.NewRow,Q標本サムネイルRow)
            Dim columnValuesArray() As Object = New Object() {整理番号, 数字整理番号, 分類CD, 属CD, 種CD, 採取日, 大きさ, 写真パス, 所在地名, 産地CD, 産地名称, 時代区分, 時代名称, 時代, 地層, 産地住所, 分類名, M属名_学名, M属名_日本語表記, 上位分類学名, 上位分類和名, M種名_学名, M種名_日本語表記, 和名, 命名者, 採取者, 選択マーク1, 選択マーク2, 選択マーク3}
            rowQ標本サムネイルRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ標本サムネイルRow)
            Return rowQ標本サムネイルRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q標本サムネイルDataTable = CType(MyBase.Clone,Q標本サムネイルDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q標本サムネイルDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column整理番号 = MyBase.Columns("整理番号")
            Me.column数字整理番号 = MyBase.Columns("数字整理番号")
            Me.column分類CD = MyBase.Columns("分類CD")
            Me.column属CD = MyBase.Columns("属CD")
            Me.column種CD = MyBase.Columns("種CD")
            Me.column採取日 = MyBase.Columns("採取日")
            Me.column大きさ = MyBase.Columns("大きさ")
            Me.column写真パス = MyBase.Columns("写真パス")
            Me.column所在地名 = MyBase.Columns("所在地名")
            Me.column産地CD = MyBase.Columns("産地CD")
            Me.column産地名称 = MyBase.Columns("産地名称")
            Me.column時代区分 = MyBase.Columns("時代区分")
            Me.column時代名称 = MyBase.Columns("時代名称")
            Me.column時代 = MyBase.Columns("時代")
            Me.column地層 = MyBase.Columns("地層")
            Me.column産地住所 = MyBase.Columns("産地住所")
            Me.column分類名 = MyBase.Columns("分類名")
            Me.columnM属名_学名 = MyBase.Columns("M属名_学名")
            Me.columnM属名_日本語表記 = MyBase.Columns("M属名_日本語表記")
            Me.column上位分類学名 = MyBase.Columns("上位分類学名")
            Me.column上位分類和名 = MyBase.Columns("上位分類和名")
            Me.columnM種名_学名 = MyBase.Columns("M種名_学名")
            Me.columnM種名_日本語表記 = MyBase.Columns("M種名_日本語表記")
            Me.column和名 = MyBase.Columns("和名")
            Me.column命名者 = MyBase.Columns("命名者")
            Me.column採取者 = MyBase.Columns("採取者")
            Me.column選択マーク1 = MyBase.Columns("選択マーク1")
            Me.column選択マーク2 = MyBase.Columns("選択マーク2")
            Me.column選択マーク3 = MyBase.Columns("選択マーク3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column整理番号 = New Global.System.Data.DataColumn("整理番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column整理番号)
            Me.column数字整理番号 = New Global.System.Data.DataColumn("数字整理番号", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column数字整理番号)
            Me.column分類CD = New Global.System.Data.DataColumn("分類CD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類CD)
            Me.column属CD = New Global.System.Data.DataColumn("属CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column属CD)
            Me.column種CD = New Global.System.Data.DataColumn("種CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種CD)
            Me.column採取日 = New Global.System.Data.DataColumn("採取日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column採取日)
            Me.column大きさ = New Global.System.Data.DataColumn("大きさ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大きさ)
            Me.column写真パス = New Global.System.Data.DataColumn("写真パス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column写真パス)
            Me.column所在地名 = New Global.System.Data.DataColumn("所在地名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所在地名)
            Me.column産地CD = New Global.System.Data.DataColumn("産地CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column産地CD)
            Me.column産地名称 = New Global.System.Data.DataColumn("産地名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column産地名称)
            Me.column時代区分 = New Global.System.Data.DataColumn("時代区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時代区分)
            Me.column時代名称 = New Global.System.Data.DataColumn("時代名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時代名称)
            Me.column時代 = New Global.System.Data.DataColumn("時代", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時代)
            Me.column地層 = New Global.System.Data.DataColumn("地層", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column地層)
            Me.column産地住所 = New Global.System.Data.DataColumn("産地住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column産地住所)
            Me.column分類名 = New Global.System.Data.DataColumn("分類名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類名)
            Me.columnM属名_学名 = New Global.System.Data.DataColumn("M属名_学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM属名_学名)
            Me.columnM属名_日本語表記 = New Global.System.Data.DataColumn("M属名_日本語表記", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM属名_日本語表記)
            Me.column上位分類学名 = New Global.System.Data.DataColumn("上位分類学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上位分類学名)
            Me.column上位分類和名 = New Global.System.Data.DataColumn("上位分類和名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上位分類和名)
            Me.columnM種名_学名 = New Global.System.Data.DataColumn("M種名_学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM種名_学名)
            Me.columnM種名_日本語表記 = New Global.System.Data.DataColumn("M種名_日本語表記", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM種名_日本語表記)
            Me.column和名 = New Global.System.Data.DataColumn("和名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column和名)
            Me.column命名者 = New Global.System.Data.DataColumn("命名者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column命名者)
            Me.column採取者 = New Global.System.Data.DataColumn("採取者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column採取者)
            Me.column選択マーク1 = New Global.System.Data.DataColumn("選択マーク1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択マーク1)
            Me.column選択マーク2 = New Global.System.Data.DataColumn("選択マーク2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択マーク2)
            Me.column選択マーク3 = New Global.System.Data.DataColumn("選択マーク3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択マーク3)
            Me.column整理番号.MaxLength = 11
            Me.column数字整理番号.ReadOnly = true
            Me.column大きさ.MaxLength = 50
            Me.column写真パス.MaxLength = 255
            Me.column所在地名.MaxLength = 20
            Me.column産地CD.MaxLength = 10
            Me.column産地名称.MaxLength = 20
            Me.column時代名称.MaxLength = 30
            Me.column時代.MaxLength = 50
            Me.column地層.MaxLength = 50
            Me.column産地住所.MaxLength = 50
            Me.column分類名.MaxLength = 30
            Me.columnM属名_学名.MaxLength = 30
            Me.columnM属名_日本語表記.MaxLength = 30
            Me.column上位分類学名.MaxLength = 50
            Me.column上位分類和名.MaxLength = 50
            Me.columnM種名_学名.MaxLength = 40
            Me.columnM種名_日本語表記.MaxLength = 30
            Me.column和名.MaxLength = 30
            Me.column命名者.MaxLength = 40
            Me.column採取者.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQ標本サムネイルRow() As Q標本サムネイルRow
            Return CType(Me.NewRow,Q標本サムネイルRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q標本サムネイルRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q標本サムネイルRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q標本サムネイルRowChanged(Me, New Q標本サムネイルRowChangeEvent(CType(e.Row,Q標本サムネイルRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q標本サムネイルRowChanging(Me, New Q標本サムネイルRowChangeEvent(CType(e.Row,Q標本サムネイルRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q標本サムネイルRowDeleted(Me, New Q標本サムネイルRowChangeEvent(CType(e.Row,Q標本サムネイルRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q標本サムネイルRowDeleting(Me, New Q標本サムネイルRowChangeEvent(CType(e.Row,Q標本サムネイルRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQ標本サムネイルRow(ByVal row As Q標本サムネイルRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As SpecimenDataSet = New SpecimenDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Q標本サムネイルDataTable"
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
    Partial Public Class Qテキスト出力DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column整理番号 As Global.System.Data.DataColumn
        
        Private column採取日 As Global.System.Data.DataColumn
        
        Private column分類CD As Global.System.Data.DataColumn
        
        Private column分類名 As Global.System.Data.DataColumn
        
        Private column属CD As Global.System.Data.DataColumn
        
        Private column属学名 As Global.System.Data.DataColumn
        
        Private column属日本語表記 As Global.System.Data.DataColumn
        
        Private column上位分類学名 As Global.System.Data.DataColumn
        
        Private column上位分類和名 As Global.System.Data.DataColumn
        
        Private column種CD As Global.System.Data.DataColumn
        
        Private column種学名 As Global.System.Data.DataColumn
        
        Private column命名者 As Global.System.Data.DataColumn
        
        Private column種日本語表記 As Global.System.Data.DataColumn
        
        Private column産地CD As Global.System.Data.DataColumn
        
        Private column産地名称 As Global.System.Data.DataColumn
        
        Private column産地所在地 As Global.System.Data.DataColumn
        
        Private column時代区分 As Global.System.Data.DataColumn
        
        Private column時代詳細 As Global.System.Data.DataColumn
        
        Private column地層 As Global.System.Data.DataColumn
        
        Private column産出場所詳細 As Global.System.Data.DataColumn
        
        Private column大きさ As Global.System.Data.DataColumn
        
        Private column採取者 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Qテキスト出力"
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
        Public ReadOnly Property 採取日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column採取日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分類CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column分類CD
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
        Public ReadOnly Property 属学名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column属学名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 属日本語表記Column() As Global.System.Data.DataColumn
            Get
                Return Me.column属日本語表記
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
        Public ReadOnly Property 種CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column種CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 種学名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種学名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 命名者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column命名者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 種日本語表記Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種日本語表記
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
        Public ReadOnly Property 産地所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column産地所在地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 時代区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column時代区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 時代詳細Column() As Global.System.Data.DataColumn
            Get
                Return Me.column時代詳細
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 地層Column() As Global.System.Data.DataColumn
            Get
                Return Me.column地層
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 産出場所詳細Column() As Global.System.Data.DataColumn
            Get
                Return Me.column産出場所詳細
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 大きさColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column大きさ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 採取者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column採取者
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Qテキスト出力Row
            Get
                Return CType(Me.Rows(index),Qテキスト出力Row)
            End Get
        End Property
        
        Public Event Qテキスト出力RowChanging As Qテキスト出力RowChangeEventHandler
        
        Public Event Qテキスト出力RowChanged As Qテキスト出力RowChangeEventHandler
        
        Public Event Qテキスト出力RowDeleting As Qテキスト出力RowChangeEventHandler
        
        Public Event Qテキスト出力RowDeleted As Qテキスト出力RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQテキスト出力Row(ByVal row As Qテキスト出力Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQテキスト出力Row(ByVal 整理番号 As String, ByVal 採取日 As Date, ByVal 分類CD As Integer, ByVal 分類名 As String, ByVal 属CD As Short, ByVal 属学名 As String, ByVal 属日本語表記 As String, ByVal 上位分類学名 As String, ByVal 上位分類和名 As String, ByVal 種CD As Short, ByVal 種学名 As String, ByVal 命名者 As String, ByVal 種日本語表記 As String, ByVal 産地CD As String, ByVal 産地名称 As String, ByVal 産地所在地 As String, ByVal 時代区分 As Short, ByVal 時代詳細 As String, ByVal 地層 As String, ByVal 産出場所詳細 As String, ByVal 大きさ As String, ByVal 採取者 As String) As Qテキスト出力Row
            Dim rowQテキスト出力Row As Qテキスト出力Row = CType(Me.NewRow,Qテキスト出力Row)
            Dim columnValuesArray() As Object = New Object() {整理番号, 採取日, 分類CD, 分類名, 属CD, 属学名, 属日本語表記, 上位分類学名, 上位分類和名, 種CD, 種学名, 命名者, 種日本語表記, 産地CD, 産地名称, 産地所在地, 時代区分, 時代詳細, 地層, 産出場所詳細, 大きさ, 採取者}
            rowQテキスト出力Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQテキスト出力Row)
            Return rowQテキスト出力Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Qテキスト出力DataTable = CType(MyBase.Clone,Qテキスト出力DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Qテキスト出力DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column整理番号 = MyBase.Columns("整理番号")
            Me.column採取日 = MyBase.Columns("採取日")
            Me.column分類CD = MyBase.Columns("分類CD")
            Me.column分類名 = MyBase.Columns("分類名")
            Me.column属CD = MyBase.Columns("属CD")
            Me.column属学名 = MyBase.Columns("属学名")
            Me.column属日本語表記 = MyBase.Columns("属日本語表記")
            Me.column上位分類学名 = MyBase.Columns("上位分類学名")
            Me.column上位分類和名 = MyBase.Columns("上位分類和名")
            Me.column種CD = MyBase.Columns("種CD")
            Me.column種学名 = MyBase.Columns("種学名")
            Me.column命名者 = MyBase.Columns("命名者")
            Me.column種日本語表記 = MyBase.Columns("種日本語表記")
            Me.column産地CD = MyBase.Columns("産地CD")
            Me.column産地名称 = MyBase.Columns("産地名称")
            Me.column産地所在地 = MyBase.Columns("産地所在地")
            Me.column時代区分 = MyBase.Columns("時代区分")
            Me.column時代詳細 = MyBase.Columns("時代詳細")
            Me.column地層 = MyBase.Columns("地層")
            Me.column産出場所詳細 = MyBase.Columns("産出場所詳細")
            Me.column大きさ = MyBase.Columns("大きさ")
            Me.column採取者 = MyBase.Columns("採取者")
        End Sub
        
    End Class
    
End Class
