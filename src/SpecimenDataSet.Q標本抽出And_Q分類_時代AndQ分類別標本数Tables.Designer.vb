Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q標本抽出DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.column所在地名.MaxLength = 8
            Me.column産地CD.MaxLength = 10
            Me.column産地名称.MaxLength = 20
            Me.column時代名称.MaxLength = 20
            Me.column時代.MaxLength = 50
            Me.column地層.MaxLength = 50
            Me.column産地住所.MaxLength = 50
            Me.column分類名.MaxLength = 12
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
        Public Function NewQ標本抽出Row() As Q標本抽出Row
            Return CType(Me.NewRow,Q標本抽出Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q標本抽出Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q標本抽出Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q標本抽出RowChangedEvent) Is Nothing) Then
                RaiseEvent Q標本抽出RowChanged(Me, New Q標本抽出RowChangeEvent(CType(e.Row,Q標本抽出Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q標本抽出RowChangingEvent) Is Nothing) Then
                RaiseEvent Q標本抽出RowChanging(Me, New Q標本抽出RowChangeEvent(CType(e.Row,Q標本抽出Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q標本抽出RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q標本抽出RowDeleted(Me, New Q標本抽出RowChangeEvent(CType(e.Row,Q標本抽出Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q標本抽出RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q標本抽出RowDeleting(Me, New Q標本抽出RowChangeEvent(CType(e.Row,Q標本抽出Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQ標本抽出Row(ByVal row As Q標本抽出Row)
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
            attribute2.FixedValue = "Q標本抽出DataTable"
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
    Public Class _Q分類_時代DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column分類CD As Global.System.Data.DataColumn
        
        Private column分類名 As Global.System.Data.DataColumn
        
        Private column時代区分CD As Global.System.Data.DataColumn
        
        Private column時代名称 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q分類×時代"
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
        Public ReadOnly Property 時代区分CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column時代区分CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 時代名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column時代名称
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Q分類_時代Row
            Get
                Return CType(Me.Rows(index),_Q分類_時代Row)
            End Get
        End Property
        
        Public Event _Q分類_時代RowChanging As _Q分類_時代RowChangeEventHandler
        
        Public Event _Q分類_時代RowChanged As _Q分類_時代RowChangeEventHandler
        
        Public Event _Q分類_時代RowDeleting As _Q分類_時代RowChangeEventHandler
        
        Public Event _Q分類_時代RowDeleted As _Q分類_時代RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add_Q分類_時代Row(ByVal row As _Q分類_時代Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add_Q分類_時代Row(ByVal 分類CD As Integer, ByVal 分類名 As String, ByVal 時代区分CD As Short, ByVal 時代名称 As String) As _Q分類_時代Row
            Dim row_Q分類_時代Row As _Q分類_時代Row = CType(Me.NewRow,_Q分類_時代Row)
            Dim columnValuesArray() As Object = New Object() {分類CD, 分類名, 時代区分CD, 時代名称}
            row_Q分類_時代Row.ItemArray = columnValuesArray
            Me.Rows.Add(row_Q分類_時代Row)
            Return row_Q分類_時代Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _Q分類_時代DataTable = CType(MyBase.Clone,_Q分類_時代DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _Q分類_時代DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column分類CD = MyBase.Columns("分類CD")
            Me.column分類名 = MyBase.Columns("分類名")
            Me.column時代区分CD = MyBase.Columns("時代区分CD")
            Me.column時代名称 = MyBase.Columns("時代名称")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column分類CD = New Global.System.Data.DataColumn("分類CD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類CD)
            Me.column分類名 = New Global.System.Data.DataColumn("分類名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類名)
            Me.column時代区分CD = New Global.System.Data.DataColumn("時代区分CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時代区分CD)
            Me.column時代名称 = New Global.System.Data.DataColumn("時代名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column時代名称)
            Me.column分類名.MaxLength = 12
            Me.column時代名称.MaxLength = 20
            Me.ExtendedProperties.Add("Generator_RowClassName", "_Q分類_時代Row")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "_Q分類_時代RowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "_Q分類_時代RowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "_Q分類_時代DataTable")
            Me.ExtendedProperties.Add("Generator_TablePropName", "_Q分類_時代")
            Me.ExtendedProperties.Add("Generator_TableVarName", "_tableQ分類_時代")
            Me.ExtendedProperties.Add("Generator_UserTableName", "Q分類×時代")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New_Q分類_時代Row() As _Q分類_時代Row
            Return CType(Me.NewRow,_Q分類_時代Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Q分類_時代Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Q分類_時代Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._Q分類_時代RowChangedEvent) Is Nothing) Then
                RaiseEvent _Q分類_時代RowChanged(Me, New _Q分類_時代RowChangeEvent(CType(e.Row,_Q分類_時代Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._Q分類_時代RowChangingEvent) Is Nothing) Then
                RaiseEvent _Q分類_時代RowChanging(Me, New _Q分類_時代RowChangeEvent(CType(e.Row,_Q分類_時代Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._Q分類_時代RowDeletedEvent) Is Nothing) Then
                RaiseEvent _Q分類_時代RowDeleted(Me, New _Q分類_時代RowChangeEvent(CType(e.Row,_Q分類_時代Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._Q分類_時代RowDeletingEvent) Is Nothing) Then
                RaiseEvent _Q分類_時代RowDeleting(Me, New _Q分類_時代RowChangeEvent(CType(e.Row,_Q分類_時代Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove_Q分類_時代Row(ByVal row As _Q分類_時代Row)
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
            attribute2.FixedValue = "_Q分類_時代DataTable"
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
    Partial Public Class Q分類別標本数DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column分類CD As Global.System.Data.DataColumn
        
        Private column分類名 As Global.System.Data.DataColumn
        
        Private column標本数 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q分類別標本数"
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
        Public ReadOnly Property 標本数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column標本数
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q分類別標本数Row
            Get
                Return CType(Me.Rows(index),Q分類別標本数Row)
            End Get
        End Property
        
        Public Event Q分類別標本数RowChanging As Q分類別標本数RowChangeEventHandler
        
        Public Event Q分類別標本数RowChanged As Q分類別標本数RowChangeEventHandler
        
        Public Event Q分類別標本数RowDeleting As Q分類別標本数RowChangeEventHandler
        
        Public Event Q分類別標本数RowDeleted As Q分類別標本数RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQ分類別標本数Row(ByVal row As Q分類別標本数Row)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
