Option Strict Off
Option Explicit On

Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M種名DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column分類CD As Global.System.Data.DataColumn
        
        Private column属CD As Global.System.Data.DataColumn
        
        Private column種CD As Global.System.Data.DataColumn
        
        Private column学名 As Global.System.Data.DataColumn
        
        Private column日本語表記 As Global.System.Data.DataColumn
        
        Private column和名 As Global.System.Data.DataColumn
        
        Private column種解説 As Global.System.Data.DataColumn
        
        Private column命名者 As Global.System.Data.DataColumn
        
        Private column表示名 As Global.System.Data.DataColumn
        
        Public Event M種名RowChanged As M種名RowChangeEventHandler
        
        Public Event M種名RowDeleting As M種名RowChangeEventHandler
        
        Public Event M種名RowDeleted As M種名RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddM種名Row(ByVal row As M種名Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddM種名Row(ByVal 分類CD As Integer, ByVal 属CD As Short, ByVal 種CD As Short, ByVal 学名 As String, ByVal 日本語表記 As String, ByVal 和名 As String, ByVal 種解説 As String, ByVal 命名者 As String, ByVal 表示名 As String) As M種名Row
            Dim rowM種名Row As M種名Row = CType(Me.NewRow,M種名Row)
            Dim columnValuesArray() As Object = New Object() {分類CD, 属CD, 種CD, 学名, 日本語表記, 和名, 種解説, 命名者, 表示名}
            rowM種名Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM種名Row)
            Return rowM種名Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy分類CD属CD種CD(ByVal 分類CD As Integer, ByVal 属CD As Short, ByVal 種CD As Short) As M種名Row
            Return CType(Me.Rows.Find(New Object() {分類CD, 属CD, 種CD}),M種名Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M種名DataTable = CType(MyBase.Clone,M種名DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M種名DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column分類CD = MyBase.Columns("分類CD")
            Me.column属CD = MyBase.Columns("属CD")
            Me.column種CD = MyBase.Columns("種CD")
            Me.column学名 = MyBase.Columns("学名")
            Me.column日本語表記 = MyBase.Columns("日本語表記")
            Me.column和名 = MyBase.Columns("和名")
            Me.column種解説 = MyBase.Columns("種解説")
            Me.column命名者 = MyBase.Columns("命名者")
            Me.column表示名 = MyBase.Columns("表示名")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column分類CD = New Global.System.Data.DataColumn("分類CD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類CD)
            Me.column属CD = New Global.System.Data.DataColumn("属CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column属CD)
            Me.column種CD = New Global.System.Data.DataColumn("種CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種CD)
            Me.column学名 = New Global.System.Data.DataColumn("学名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column学名)
            Me.column日本語表記 = New Global.System.Data.DataColumn("日本語表記", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日本語表記)
            Me.column和名 = New Global.System.Data.DataColumn("和名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column和名)
            Me.column種解説 = New Global.System.Data.DataColumn("種解説", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種解説)
            Me.column命名者 = New Global.System.Data.DataColumn("命名者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column命名者)
            Me.column表示名 = New Global.System.Data.DataColumn("表示名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column表示名)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column分類CD, Me.column属CD, Me.column種CD}, true))
            Me.column分類CD.AllowDBNull = false
            Me.column属CD.AllowDBNull = false
            Me.column種CD.AllowDBNull = false
            Me.column学名.MaxLength = 40
            Me.column日本語表記.MaxLength = 30
            Me.column和名.MaxLength = 30
            Me.column種解説.MaxLength = 536870910
            Me.column命名者.MaxLength = 40
            Me.column表示名.ReadOnly = true
            Me.column表示名.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewM種名Row() As M種名Row
            Return CType(Me.NewRow,M種名Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M種名Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M種名Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M種名RowChangedEvent) Is Nothing) Then
                RaiseEvent M種名RowChanged(Me, New M種名RowChangeEvent(CType(e.Row,M種名Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M種名RowChangingEvent) Is Nothing) Then
                RaiseEvent M種名RowChanging(Me, New M種名RowChangeEvent(CType(e.Row,M種名Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M種名RowDeletedEvent) Is Nothing) Then
                RaiseEvent M種名RowDeleted(Me, New M種名RowChangeEvent(CType(e.Row,M種名Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M種名RowDeletingEvent) Is Nothing) Then
                RaiseEvent M種名RowDeleting(Me, New M種名RowChangeEvent(CType(e.Row,M種名Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveM種名Row(ByVal row As M種名Row)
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
            attribute2.FixedValue = "M種名DataTable"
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
    Public Class M所在地DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column所在地CD As Global.System.Data.DataColumn
        
        Private column所在地名 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M所在地"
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
        Public ReadOnly Property 所在地CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column所在地CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 所在地名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column所在地名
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M所在地Row
            Get
                Return CType(Me.Rows(index),M所在地Row)
            End Get
        End Property
        
        Public Event M所在地RowChanging As M所在地RowChangeEventHandler
        
        Public Event M所在地RowChanged As M所在地RowChangeEventHandler
        
        Public Event M所在地RowDeleting As M所在地RowChangeEventHandler
        
        Public Event M所在地RowDeleted As M所在地RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddM所在地Row(ByVal row As M所在地Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddM所在地Row(ByVal 所在地CD As Short, ByVal 所在地名 As String) As M所在地Row
            Dim rowM所在地Row As M所在地Row = CType(Me.NewRow,M所在地Row)
            Dim columnValuesArray() As Object = New Object() {所在地CD, 所在地名}
            rowM所在地Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM所在地Row)
            Return rowM所在地Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy所在地CD(ByVal 所在地CD As Short) As M所在地Row
            Return CType(Me.Rows.Find(New Object() {所在地CD}),M所在地Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M所在地DataTable = CType(MyBase.Clone,M所在地DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M所在地DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column所在地CD = MyBase.Columns("所在地CD")
            Me.column所在地名 = MyBase.Columns("所在地名")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column所在地CD = New Global.System.Data.DataColumn("所在地CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所在地CD)
            Me.column所在地名 = New Global.System.Data.DataColumn("所在地名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所在地名)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column所在地CD}, true))
            Me.column所在地CD.AllowDBNull = false
            Me.column所在地CD.Unique = true
            Me.column所在地名.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewM所在地Row() As M所在地Row
            Return CType(Me.NewRow,M所在地Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M所在地Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M所在地Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M所在地RowChangedEvent) Is Nothing) Then
                RaiseEvent M所在地RowChanged(Me, New M所在地RowChangeEvent(CType(e.Row,M所在地Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M所在地RowChangingEvent) Is Nothing) Then
                RaiseEvent M所在地RowChanging(Me, New M所在地RowChangeEvent(CType(e.Row,M所在地Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M所在地RowDeletedEvent) Is Nothing) Then
                RaiseEvent M所在地RowDeleted(Me, New M所在地RowChangeEvent(CType(e.Row,M所在地Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M所在地RowDeletingEvent) Is Nothing) Then
                RaiseEvent M所在地RowDeleting(Me, New M所在地RowChangeEvent(CType(e.Row,M所在地Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveM所在地Row(ByVal row As M所在地Row)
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
            attribute2.FixedValue = "M所在地DataTable"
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
    Partial Public Class M属名DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column分類CD As Global.System.Data.DataColumn
        
        Private column属CD As Global.System.Data.DataColumn
        
        Private column学名 As Global.System.Data.DataColumn
        
        Private column日本語表記 As Global.System.Data.DataColumn
        
        Private column属解説 As Global.System.Data.DataColumn
        
        Private column上位分類学名 As Global.System.Data.DataColumn
        
        Private column上位分類和名 As Global.System.Data.DataColumn
        
        Private column表示名 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M属名"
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
        Public ReadOnly Property 属CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column属CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 学名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column学名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 日本語表記Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日本語表記
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 属解説Column() As Global.System.Data.DataColumn
            Get
                Return Me.column属解説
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
        Public ReadOnly Property 表示名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示名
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M属名Row
            Get
                Return CType(Me.Rows(index),M属名Row)
            End Get
        End Property
        
        Public Event M属名RowChanging As M属名RowChangeEventHandler
        
        Public Event M属名RowChanged As M属名RowChangeEventHandler
        
        Public Event M属名RowDeleting As M属名RowChangeEventHandler
        
        Public Event M属名RowDeleted As M属名RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddM属名Row(ByVal row As M属名Row)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
