Option Strict Off
Option Explicit On

Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q図鑑DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQ図鑑Row( _
                    ByVal 整理番号 As String,  _
                    ByVal 分類CD As Integer,  _
                    ByVal 属CD As Short,  _
                    ByVal 種CD As Short,  _
                    ByVal 採取日 As Date,  _
                    ByVal 産地CD As String,  _
                    ByVal 産出場所詳細 As String,  _
                    ByVal 大きさ As String,  _
                    ByVal 産状特徴 As String,  _
                    ByVal 備考 As String,  _
                    ByVal 写真パス As String,  _
                    ByVal 採取者 As String,  _
                    ByVal 選択マーク1 As Boolean,  _
                    ByVal 選択マーク2 As Boolean,  _
                    ByVal 選択マーク3 As Boolean,  _
                    ByVal 写真パス2 As String,  _
                    ByVal 写真パス3 As String,  _
                    ByVal 分類名 As String,  _
                    ByVal 分類学的位置 As String,  _
                    ByVal M種名_学名 As String,  _
                    ByVal M種名_日本語表記 As String,  _
                    ByVal 命名者 As String,  _
                    ByVal M属名_学名 As String,  _
                    ByVal M属名_日本語表記 As String,  _
                    ByVal 上位分類学名 As String,  _
                    ByVal 上位分類和名 As String,  _
                    ByVal 所在地名 As String,  _
                    ByVal 時代名称 As String,  _
                    ByVal 産地名称 As String,  _
                    ByVal 時代区分 As Short,  _
                    ByVal 時代 As String,  _
                    ByVal 地層 As String,  _
                    ByVal 解説 As String) As Q図鑑Row
            Dim row As Q図鑑Row = CType(Me.NewRow,Q図鑑Row)
            Dim columnValuesArray() As Object = New Object() {整理番号, 分類CD, 属CD, 種CD, 採取日, 産地CD, 産出場所詳細, 大きさ, 産状特徴, 備考, 写真パス, 採取者, 選択マーク1, 選択マーク2, 選択マーク3, 写真パス2, 写真パス3, 分類名, 分類学的位置, M種名_学名, M種名_日本語表記, 命名者, M属名_学名, M属名_日本語表記, 上位分類学名, 上位分類和名, 所在地名, 時代名称, 産地名称, 時代区分, 時代, 地層, 解説}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q図鑑DataTable = CType(MyBase.Clone,Q図鑑DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q図鑑DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column整理番号 = Me.Columns("整理番号")
            Me.column分類CD = Me.Columns("分類CD")
            Me.column属CD = Me.Columns("属CD")
            Me.column種CD = Me.Columns("種CD")
            Me.column採取日 = Me.Columns("採取日")
            Me.column産地CD = Me.Columns("産地CD")
            Me.column産出場所詳細 = Me.Columns("産出場所詳細")
            Me.column大きさ = Me.Columns("大きさ")
            Me.column産状特徴 = Me.Columns("産状特徴")
            Me.column備考 = Me.Columns("備考")
            Me.column写真パス = Me.Columns("写真パス")
            Me.column採取者 = Me.Columns("採取者")
            Me.column選択マーク1 = Me.Columns("選択マーク1")
            Me.column選択マーク2 = Me.Columns("選択マーク2")
            Me.column選択マーク3 = Me.Columns("選択マーク3")
            Me.column写真パス2 = Me.Columns("写真パス2")
            Me.column写真パス3 = Me.Columns("写真パス3")
            Me.column分類名 = Me.Columns("分類名")
            Me.column分類学的位置 = Me.Columns("分類学的位置")
            Me.columnM種名_学名 = Me.Columns("M種名_学名")
            Me.columnM種名_日本語表記 = Me.Columns("M種名_日本語表記")
            Me.column命名者 = Me.Columns("命名者")
            Me.columnM属名_学名 = Me.Columns("M属名_学名")
            Me.columnM属名_日本語表記 = Me.Columns("M属名_日本語表記")
            Me.column上位分類学名 = Me.Columns("上位分類学名")
            Me.column上位分類和名 = Me.Columns("上位分類和名")
            Me.column所在地名 = Me.Columns("所在地名")
            Me.column時代名称 = Me.Columns("時代名称")
            Me.column産地名称 = Me.Columns("産地名称")
            Me.column時代区分 = Me.Columns("時代区分")
            Me.column時代 = Me.Columns("時代")
            Me.column地層 = Me.Columns("地層")
            Me.column解説 = Me.Columns("解説")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column整理番号 = New Global.System.Data.DataColumn("整理番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column整理番号)
            Me.column分類CD = New Global.System.Data.DataColumn("分類CD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column分類CD)
            Me.column属CD = New Global.System.Data.DataColumn("属CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column属CD)
            Me.column種CD = New Global.System.Data.DataColumn("種CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column種CD)
            Me.column採取日 = New Global.System.Data.DataColumn("採取日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column採取日)
            Me.column産地CD = New Global.System.Data.DataColumn("産地CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column産地CD)
            Me.column産出場所詳細 = New Global.System.Data.DataColumn("産出場所詳細", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column産出場所詳細)
            Me.column大きさ = New Global.System.Data.DataColumn("大きさ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column大きさ)
            Me.column産状特徴 = New Global.System.Data.DataColumn("産状特徴", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column産状特徴)
            Me.column備考 = New Global.System.Data.DataColumn("備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column備考)
            Me.column写真パス = New Global.System.Data.DataColumn("写真パス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column写真パス)
            Me.column採取者 = New Global.System.Data.DataColumn("採取者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column採取者)
            Me.column選択マーク1 = New Global.System.Data.DataColumn("選択マーク1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column選択マーク1)
            Me.column選択マーク2 = New Global.System.Data.DataColumn("選択マーク2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column選択マーク2)
            Me.column選択マーク3 = New Global.System.Data.DataColumn("選択マーク3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column選択マーク3)
            Me.column写真パス2 = New Global.System.Data.DataColumn("写真パス2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column写真パス2)
            Me.column写真パス3 = New Global.System.Data.DataColumn("写真パス3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column写真パス3)
            Me.column分類名 = New Global.System.Data.DataColumn("分類名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column分類名)
            Me.column分類学的位置 = New Global.System.Data.DataColumn("分類学的位置", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column分類学的位置)
            Me.columnM種名_学名 = New Global.System.Data.DataColumn("M種名_学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnM種名_学名)
            Me.columnM種名_日本語表記 = New Global.System.Data.DataColumn("M種名_日本語表記", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnM種名_日本語表記)
            Me.column命名者 = New Global.System.Data.DataColumn("命名者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column命名者)
            Me.columnM属名_学名 = New Global.System.Data.DataColumn("M属名_学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnM属名_学名)
            Me.columnM属名_日本語表記 = New Global.System.Data.DataColumn("M属名_日本語表記", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnM属名_日本語表記)
            Me.column上位分類学名 = New Global.System.Data.DataColumn("上位分類学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column上位分類学名)
            Me.column上位分類和名 = New Global.System.Data.DataColumn("上位分類和名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column上位分類和名)
            Me.column所在地名 = New Global.System.Data.DataColumn("所在地名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column所在地名)
            Me.column時代名称 = New Global.System.Data.DataColumn("時代名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column時代名称)
            Me.column産地名称 = New Global.System.Data.DataColumn("産地名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column産地名称)
            Me.column時代区分 = New Global.System.Data.DataColumn("時代区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column時代区分)
            Me.column時代 = New Global.System.Data.DataColumn("時代", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column時代)
            Me.column地層 = New Global.System.Data.DataColumn("地層", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column地層)
            Me.column解説 = New Global.System.Data.DataColumn("解説", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column解説)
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQ図鑑Row() As Q図鑑Row
            Return CType(Me.NewRow,Q図鑑Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q図鑑Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q図鑑Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q図鑑RowChanged(Me, New Q図鑑RowChangeEvent(CType(e.Row,Q図鑑Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q図鑑RowChanging(Me, New Q図鑑RowChangeEvent(CType(e.Row,Q図鑑Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q図鑑RowDeleted(Me, New Q図鑑RowChangeEvent(CType(e.Row,Q図鑑Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q図鑑RowDeleting(Me, New Q図鑑RowChangeEvent(CType(e.Row,Q図鑑Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQ図鑑Row(ByVal row As Q図鑑Row)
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
            attribute2.FixedValue = "Q図鑑DataTable"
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
    Partial Public Class Q図鑑2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column整理番号 As Global.System.Data.DataColumn
        
        Private column分類CD As Global.System.Data.DataColumn
        
        Private column属CD As Global.System.Data.DataColumn
        
        Private column種CD As Global.System.Data.DataColumn
        
        Private column採取日 As Global.System.Data.DataColumn
        
        Private column産地CD As Global.System.Data.DataColumn
        
        Private column産出場所詳細 As Global.System.Data.DataColumn
        
        Private column大きさ As Global.System.Data.DataColumn
        
        Private column産状特徴 As Global.System.Data.DataColumn
        
        Private column備考 As Global.System.Data.DataColumn
        
        Private column写真パス As Global.System.Data.DataColumn
        
        Private column採取者 As Global.System.Data.DataColumn
        
        Private column選択マーク1 As Global.System.Data.DataColumn
        
        Private column選択マーク2 As Global.System.Data.DataColumn
        
        Private column選択マーク3 As Global.System.Data.DataColumn
        
        Private column写真パス2 As Global.System.Data.DataColumn
        
        Private column写真パス3 As Global.System.Data.DataColumn
        
        Private column分類名 As Global.System.Data.DataColumn
        
        Private column分類学的位置 As Global.System.Data.DataColumn
        
        Private columnM種名_学名 As Global.System.Data.DataColumn
        
        Private columnM種名_日本語表記 As Global.System.Data.DataColumn
        
        Private column命名者 As Global.System.Data.DataColumn
        
        Private columnM属名_学名 As Global.System.Data.DataColumn
        
        Private columnM属名_日本語表記 As Global.System.Data.DataColumn
        
        Private column上位分類学名 As Global.System.Data.DataColumn
        
        Private column上位分類和名 As Global.System.Data.DataColumn
        
        Private column所在地名 As Global.System.Data.DataColumn
        
        Private column時代名称 As Global.System.Data.DataColumn
        
        Private column産地名称 As Global.System.Data.DataColumn
        
        Private column時代区分 As Global.System.Data.DataColumn
        
        Private column時代 As Global.System.Data.DataColumn
        
        Private column地層 As Global.System.Data.DataColumn
        
        Private column解説 As Global.System.Data.DataColumn
        
        Private column種解説 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q図鑑2"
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
        Public ReadOnly Property 産地CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column産地CD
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
        Public ReadOnly Property 産状特徴Column() As Global.System.Data.DataColumn
            Get
                Return Me.column産状特徴
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 写真パスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column写真パス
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 写真パス2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column写真パス2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 写真パス3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column写真パス3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分類名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column分類名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分類学的位置Column() As Global.System.Data.DataColumn
            Get
                Return Me.column分類学的位置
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
        Public ReadOnly Property 命名者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column命名者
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
        Public ReadOnly Property 所在地名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column所在地名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 時代名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column時代名称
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
        Public ReadOnly Property 解説Column() As Global.System.Data.DataColumn
            Get
                Return Me.column解説
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 種解説Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種解説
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q図鑑2Row
            Get
                Return CType(Me.Rows(index),Q図鑑2Row)
            End Get
        End Property
        
        Public Event Q図鑑2RowChanging As Q図鑑2RowChangeEventHandler
        
        Public Event Q図鑑2RowChanged As Q図鑑2RowChangeEventHandler
        
        Public Event Q図鑑2RowDeleting As Q図鑑2RowChangeEventHandler
        
        Public Event Q図鑑2RowDeleted As Q図鑑2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQ図鑑2Row(ByVal row As Q図鑑2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQ図鑑2Row( _
                    ByVal 整理番号 As String,  _
                    ByVal 分類CD As Integer,  _
                    ByVal 属CD As Short,  _
                    ByVal 種CD As Short,  _
                    ByVal 採取日 As Date,  _
                    ByVal 産地CD As String,  _
                    ByVal 産出場所詳細 As String,  _
                    ByVal 大きさ As String,  _
                    ByVal 産状特徴 As String,  _
                    ByVal 備考 As String,  _
                    ByVal 写真パス As String,  _
                    ByVal 採取者 As String,  _
                    ByVal 選択マーク1 As Boolean,  _
                    ByVal 選択マーク2 As Boolean,  _
                    ByVal 選択マーク3 As Boolean,  _
                    ByVal 写真パス2 As String,  _
                    ByVal 写真パス3 As String,  _
                    ByVal 分類名 As String,  _
                    ByVal 分類学的位置 As String,  _
                    ByVal M種名_学名 As String,  _
                    ByVal M種名_日本語表記 As String,  _
                    ByVal 命名者 As String,  _
                    ByVal M属名_学名 As String,  _
                    ByVal M属名_日本語表記 As String,  _
                    ByVal 上位分類学名 As String,  _
                    ByVal 上位分類和名 As String,  _
                    ByVal 所在地名 As String,  _
                    ByVal 時代名称 As String,  _
                    ByVal 産地名称 As String,  _
                    ByVal 時代区分 As Short,  _
                    ByVal 時代 As String,  _
                    ByVal 地層 As String,  _
                    ByVal 解説 As String,  _
                    ByVal 種解説 As String) As Q図鑑2Row
            Dim rowQ図鑑2Row As Q図鑑2Row = CType(Me.NewRow,Q図鑑2Row)
            Dim columnValuesArray() As Object = New Object() {整理番号, 分類CD, 属CD, 種CD, 採取日, 産地CD, 産出場所詳細, 大きさ, 産状特徴, 備考, 写真パス, 採取者, 選択マーク1, 選択マーク2, 選択マーク3, 写真パス2, 写真パス3, 分類名, 分類学的位置, M種名_学名, M種名_日本語表記, 命名者, M属名_学名, M属名_日本語表記, 上位分類学名, 上位分類和名, 所在地名, 時代名称, 産地名称, 時代区分, 時代, 地層, 解説, 種解説}
            rowQ図鑑2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ図鑑2Row)
            Return rowQ図鑑2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q図鑑2DataTable = CType(MyBase.Clone,Q図鑑2DataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
