Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Qテキスト出力DataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column整理番号 = New Global.System.Data.DataColumn("整理番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column整理番号)
            Me.column採取日 = New Global.System.Data.DataColumn("採取日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column採取日)
            Me.column分類CD = New Global.System.Data.DataColumn("分類CD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類CD)
            Me.column分類名 = New Global.System.Data.DataColumn("分類名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類名)
            Me.column属CD = New Global.System.Data.DataColumn("属CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column属CD)
            Me.column属学名 = New Global.System.Data.DataColumn("属学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column属学名)
            Me.column属日本語表記 = New Global.System.Data.DataColumn("属日本語表記", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column属日本語表記)
            Me.column上位分類学名 = New Global.System.Data.DataColumn("上位分類学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上位分類学名)
            Me.column上位分類和名 = New Global.System.Data.DataColumn("上位分類和名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上位分類和名)
            Me.column種CD = New Global.System.Data.DataColumn("種CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種CD)
            Me.column種学名 = New Global.System.Data.DataColumn("種学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種学名)
            Me.column命名者 = New Global.System.Data.DataColumn("命名者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column命名者)
            Me.column種日本語表記 = New Global.System.Data.DataColumn("種日本語表記", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種日本語表記)
            Me.column産地CD = New Global.System.Data.DataColumn("産地CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column産地CD)
            Me.column産地名称 = New Global.System.Data.DataColumn("産地名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column産地名称)
            Me.column産地所在地 = New Global.System.Data.DataColumn("産地所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column産地所在地)
            Me.column時代区分 = New Global.System.Data.DataColumn("時代区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時代区分)
            Me.column時代詳細 = New Global.System.Data.DataColumn("時代詳細", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時代詳細)
            Me.column地層 = New Global.System.Data.DataColumn("地層", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column地層)
            Me.column産出場所詳細 = New Global.System.Data.DataColumn("産出場所詳細", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column産出場所詳細)
            Me.column大きさ = New Global.System.Data.DataColumn("大きさ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大きさ)
            Me.column採取者 = New Global.System.Data.DataColumn("採取者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column採取者)
            Me.column整理番号.MaxLength = 11
            Me.column分類名.MaxLength = 30
            Me.column属学名.MaxLength = 30
            Me.column属日本語表記.MaxLength = 30
            Me.column上位分類学名.MaxLength = 50
            Me.column上位分類和名.MaxLength = 50
            Me.column種学名.MaxLength = 40
            Me.column命名者.MaxLength = 40
            Me.column種日本語表記.MaxLength = 30
            Me.column産地CD.MaxLength = 10
            Me.column産地名称.MaxLength = 20
            Me.column産地所在地.MaxLength = 20
            Me.column時代詳細.MaxLength = 50
            Me.column地層.MaxLength = 50
            Me.column産出場所詳細.MaxLength = 50
            Me.column大きさ.MaxLength = 50
            Me.column採取者.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQテキスト出力Row() As Qテキスト出力Row
            Return CType(Me.NewRow,Qテキスト出力Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Qテキスト出力Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Qテキスト出力Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Qテキスト出力RowChangedEvent) Is Nothing) Then
                RaiseEvent Qテキスト出力RowChanged(Me, New Qテキスト出力RowChangeEvent(CType(e.Row,Qテキスト出力Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Qテキスト出力RowChangingEvent) Is Nothing) Then
                RaiseEvent Qテキスト出力RowChanging(Me, New Qテキスト出力RowChangeEvent(CType(e.Row,Qテキスト出力Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Qテキスト出力RowDeletedEvent) Is Nothing) Then
                RaiseEvent Qテキスト出力RowDeleted(Me, New Qテキスト出力RowChangeEvent(CType(e.Row,Qテキスト出力Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Qテキスト出力RowDeletingEvent) Is Nothing) Then
                RaiseEvent Qテキスト出力RowDeleting(Me, New Qテキスト出力RowChangeEvent(CType(e.Row,Qテキスト出力Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQテキスト出力Row(ByVal row As Qテキスト出力Row)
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
            attribute2.FixedValue = "Qテキスト出力DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MControlDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column分類MinValue As Global.System.Data.DataColumn
        
        Private column分類MaxValue As Global.System.Data.DataColumn
        
        Private column分類特殊MinValue As Global.System.Data.DataColumn
        
        Private column分類特殊MaxValue As Global.System.Data.DataColumn
        
        Private column分類備考 As Global.System.Data.DataColumn
        
        Private column属MinValue As Global.System.Data.DataColumn
        
        Private column属MaxValue As Global.System.Data.DataColumn
        
        Private column属特殊MinValue As Global.System.Data.DataColumn
        
        Private column属特殊MaxValue As Global.System.Data.DataColumn
        
        Private column属備考 As Global.System.Data.DataColumn
        
        Private column種MinValue As Global.System.Data.DataColumn
        
        Private column種MaxValue As Global.System.Data.DataColumn
        
        Private column種特殊MinValue As Global.System.Data.DataColumn
        
        Private column種特殊MaxValue As Global.System.Data.DataColumn
        
        Private column種備考 As Global.System.Data.DataColumn
        
        Private column標本番号取得方法 As Global.System.Data.DataColumn
        
        Private column設定完了 As Global.System.Data.DataColumn
        
        Private column画像パス指定方法 As Global.System.Data.DataColumn
        
        Private column画像パス As Global.System.Data.DataColumn
        
        Private columnVer As Global.System.Data.DataColumn
        
        Private columnMark1名 As Global.System.Data.DataColumn
        
        Private columnMark2名 As Global.System.Data.DataColumn
        
        Private columnMark3名 As Global.System.Data.DataColumn
        
        Private column自治体コード使用 As Global.System.Data.DataColumn
        
        Private column命名者表示 As Global.System.Data.DataColumn
        
        Private column画像自動表示 As Global.System.Data.DataColumn
        
        Private columnサム幅 As Global.System.Data.DataColumn
        
        Private columnサム高 As Global.System.Data.DataColumn
        
        Private columnサム画像比率 As Global.System.Data.DataColumn
        
        Private columnサム標本数制限 As Global.System.Data.DataColumn
        
        Private columnサム制限警告 As Global.System.Data.DataColumn
        
        Private column実寸表示モード As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MControl"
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
        Public ReadOnly Property 分類MinValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column分類MinValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分類MaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column分類MaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分類特殊MinValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column分類特殊MinValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分類特殊MaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column分類特殊MaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分類備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column分類備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 属MinValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column属MinValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 属MaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column属MaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 属特殊MinValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column属特殊MinValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 属特殊MaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column属特殊MaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 属備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column属備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 種MinValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column種MinValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 種MaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column種MaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 種特殊MinValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column種特殊MinValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 種特殊MaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column種特殊MaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 種備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 標本番号取得方法Column() As Global.System.Data.DataColumn
            Get
                Return Me.column標本番号取得方法
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 設定完了Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設定完了
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 画像パス指定方法Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像パス指定方法
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 画像パスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column画像パス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mark1名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMark1名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mark2名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMark2名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mark3名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMark3名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 自治体コード使用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自治体コード使用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 命名者表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column命名者表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 画像自動表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像自動表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property サム幅Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサム幅
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property サム高Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサム高
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property サム画像比率Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサム画像比率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property サム標本数制限Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサム標本数制限
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property サム制限警告Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサム制限警告
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 実寸表示モードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column実寸表示モード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MControlRow
            Get
                Return CType(Me.Rows(index),MControlRow)
            End Get
        End Property
        
        Public Event MControlRowChanging As MControlRowChangeEventHandler
        
        Public Event MControlRowChanged As MControlRowChangeEventHandler
        
        Public Event MControlRowDeleting As MControlRowChangeEventHandler
        
        Public Event MControlRowDeleted As MControlRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMControlRow(ByVal row As MControlRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMControlRow(ByVal 分類MinValue As Integer, ByVal 分類MaxValue As Integer, ByVal 分類特殊MinValue As Integer, ByVal 分類特殊MaxValue As Integer, ByVal 分類備考 As String, ByVal 属MinValue As Integer, ByVal 属MaxValue As Integer, ByVal 属特殊MinValue As Integer, ByVal 属特殊MaxValue As Integer, ByVal 属備考 As String, ByVal 種MinValue As Integer, ByVal 種MaxValue As Integer, ByVal 種特殊MinValue As Integer, ByVal 種特殊MaxValue As Integer, ByVal 種備考 As String, ByVal 標本番号取得方法 As Integer, ByVal 設定完了 As Short, ByVal 画像パス指定方法 As Byte, ByVal 画像パス As String, ByVal Ver As Single, ByVal Mark1名 As String, ByVal Mark2名 As String, ByVal Mark3名 As String, ByVal 自治体コード使用 As Boolean, ByVal 命名者表示 As Boolean, ByVal 画像自動表示 As Boolean, ByVal サム幅 As Integer, ByVal サム高 As Integer, ByVal サム画像比率 As Single, ByVal サム標本数制限 As Integer, ByVal サム制限警告 As Boolean, ByVal 実寸表示モード As Short) As MControlRow
            Dim rowMControlRow As MControlRow = CType(Me.NewRow,MControlRow)
            Dim columnValuesArray() As Object = New Object() {分類MinValue, 分類MaxValue, 分類特殊MinValue, 分類特殊MaxValue, 分類備考, 属MinValue, 属MaxValue, 属特殊MinValue, 属特殊MaxValue, 属備考, 種MinValue, 種MaxValue, 種特殊MinValue, 種特殊MaxValue, 種備考, 標本番号取得方法, 設定完了, 画像パス指定方法, 画像パス, Ver, Mark1名, Mark2名, Mark3名, 自治体コード使用, 命名者表示, 画像自動表示, サム幅, サム高, サム画像比率, サム標本数制限, サム制限警告, 実寸表示モード}
            rowMControlRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMControlRow)
            Return rowMControlRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MControlDataTable = CType(MyBase.Clone,MControlDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MControlDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column分類MinValue = MyBase.Columns("分類MinValue")
            Me.column分類MaxValue = MyBase.Columns("分類MaxValue")
            Me.column分類特殊MinValue = MyBase.Columns("分類特殊MinValue")
            Me.column分類特殊MaxValue = MyBase.Columns("分類特殊MaxValue")
            Me.column分類備考 = MyBase.Columns("分類備考")
            Me.column属MinValue = MyBase.Columns("属MinValue")
            Me.column属MaxValue = MyBase.Columns("属MaxValue")
            Me.column属特殊MinValue = MyBase.Columns("属特殊MinValue")
            Me.column属特殊MaxValue = MyBase.Columns("属特殊MaxValue")
            Me.column属備考 = MyBase.Columns("属備考")
            Me.column種MinValue = MyBase.Columns("種MinValue")
            Me.column種MaxValue = MyBase.Columns("種MaxValue")
            Me.column種特殊MinValue = MyBase.Columns("種特殊MinValue")
            Me.column種特殊MaxValue = MyBase.Columns("種特殊MaxValue")
            Me.column種備考 = MyBase.Columns("種備考")
            Me.column標本番号取得方法 = MyBase.Columns("標本番号取得方法")
            Me.column設定完了 = MyBase.Columns("設定完了")
            Me.column画像パス指定方法 = MyBase.Columns("画像パス指定方法")
            Me.column画像パス = MyBase.Columns("画像パス")
            Me.columnVer = MyBase.Columns("Ver")
            Me.columnMark1名 = MyBase.Columns("Mark1名")
            Me.columnMark2名 = MyBase.Columns("Mark2名")
            Me.columnMark3名 = MyBase.Columns("Mark3名")
            Me.column自治体コード使用 = MyBase.Columns("自治体コード使用")
            Me.column命名者表示 = MyBase.Columns("命名者表示")
            Me.column画像自動表示 = MyBase.Columns("画像自動表示")
            Me.columnサム幅 = MyBase.Columns("サム幅")
            Me.columnサム高 = MyBase.Columns("サム高")
            Me.columnサム画像比率 = MyBase.Columns("サム画像比率")
            Me.columnサム標本数制限 = MyBase.Columns("サム標本数制限")
            Me.columnサム制限警告 = MyBase.Columns("サム制限警告")
            Me.column実寸表示モード = MyBase.Columns("実寸表示モード")
        End Sub
        
    End Class
    
End Class
