Option Strict Off
Option Explicit On

Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Q標本リスト計数DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column分類CD As Global.System.Data.DataColumn
        
        Private column属CD As Global.System.Data.DataColumn
        
        Private column種CD As Global.System.Data.DataColumn
        
        Private column整理番号のｶｳﾝﾄ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q標本リスト計数"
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
        Public ReadOnly Property 種CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column種CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 整理番号のｶｳﾝﾄColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column整理番号のｶｳﾝﾄ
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q標本リスト計数Row
            Get
                Return CType(Me.Rows(index),Q標本リスト計数Row)
            End Get
        End Property
        
        Public Event Q標本リスト計数RowChanging As Q標本リスト計数RowChangeEventHandler
        
        Public Event Q標本リスト計数RowChanged As Q標本リスト計数RowChangeEventHandler
        
        Public Event Q標本リスト計数RowDeleting As Q標本リスト計数RowChangeEventHandler
        
        Public Event Q標本リスト計数RowDeleted As Q標本リスト計数RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQ標本リスト計数Row(ByVal row As Q標本リスト計数Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQ標本リスト計数Row(ByVal 分類CD As Integer, ByVal 属CD As Short, ByVal 種CD As Short, ByVal 整理番号のｶｳﾝﾄ As Integer) As Q標本リスト計数Row
            Dim rowQ標本リスト計数Row As Q標本リスト計数Row = CType(Me.NewRow,Q標本リスト計数Row)
            Dim columnValuesArray() As Object = New Object() {分類CD, 属CD, 種CD, 整理番号のｶｳﾝﾄ}
            rowQ標本リスト計数Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ標本リスト計数Row)
            Return rowQ標本リスト計数Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q標本リスト計数DataTable = CType(MyBase.Clone,Q標本リスト計数DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q標本リスト計数DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column分類CD = MyBase.Columns("分類CD")
            Me.column属CD = MyBase.Columns("属CD")
            Me.column種CD = MyBase.Columns("種CD")
            Me.column整理番号のｶｳﾝﾄ = MyBase.Columns("整理番号のｶｳﾝﾄ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column分類CD = New Global.System.Data.DataColumn("分類CD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分類CD)
            Me.column属CD = New Global.System.Data.DataColumn("属CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column属CD)
            Me.column種CD = New Global.System.Data.DataColumn("種CD", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種CD)
            Me.column整理番号のｶｳﾝﾄ = New Global.System.Data.DataColumn("整理番号のｶｳﾝﾄ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column整理番号のｶｳﾝﾄ)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQ標本リスト計数Row() As Q標本リスト計数Row
            Return CType(Me.NewRow,Q標本リスト計数Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q標本リスト計数Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q標本リスト計数Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q標本リスト計数RowChangedEvent) Is Nothing) Then
                RaiseEvent Q標本リスト計数RowChanged(Me, New Q標本リスト計数RowChangeEvent(CType(e.Row,Q標本リスト計数Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q標本リスト計数RowChangingEvent) Is Nothing) Then
                RaiseEvent Q標本リスト計数RowChanging(Me, New Q標本リスト計数RowChangeEvent(CType(e.Row,Q標本リスト計数Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q標本リスト計数RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q標本リスト計数RowDeleted(Me, New Q標本リスト計数RowChangeEvent(CType(e.Row,Q標本リスト計数Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q標本リスト計数RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q標本リスト計数RowDeleting(Me, New Q標本リスト計数RowChangeEvent(CType(e.Row,Q標本リスト計数Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQ標本リスト計数Row(ByVal row As Q標本リスト計数Row)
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
            attribute2.FixedValue = "Q標本リスト計数DataTable"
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
    Partial Public Class Q標本抽出DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column整理番号 As Global.System.Data.DataColumn
        
        Private column数字整理番号 As Global.System.Data.DataColumn
        
        Private column分類CD As Global.System.Data.DataColumn
        
        Private column属CD As Global.System.Data.DataColumn
        
        Private column種CD As Global.System.Data.DataColumn
        
        Private column採取日 As Global.System.Data.DataColumn
        
        Private column大きさ As Global.System.Data.DataColumn
        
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
            Me.TableName = "Q標本抽出"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q標本抽出Row
            Get
                Return CType(Me.Rows(index),Q標本抽出Row)
            End Get
        End Property
        
        Public Event Q標本抽出RowChanging As Q標本抽出RowChangeEventHandler
        
        Public Event Q標本抽出RowChanged As Q標本抽出RowChangeEventHandler
        
        Public Event Q標本抽出RowDeleting As Q標本抽出RowChangeEventHandler
        
        Public Event Q標本抽出RowDeleted As Q標本抽出RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQ標本抽出Row(ByVal row As Q標本抽出Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQ標本抽出Row( _
                    ByVal 整理番号 As String,  _
                    ByVal 数字整理番号 As Double,  _
                    ByVal 分類CD As Integer,  _
                    ByVal 属CD As Short,  _
                    ByVal 種CD As Short,  _
                    ByVal 採取日 As Date,  _
                    ByVal 大きさ As String,  _
                    ByVal 所在地名 As String,  _
                    ByVal 産地CD As String,  _
                    ByVal 産地名称 As String,  _
                    ByVal 時代区分 As Short,  _
                    ByVal 時代名称 As String,  _
                    ByVal 時代 As String,  _
                    ByVal 地層 As String,  _
                    ByVal 産地住所 As String,  _
                    ByVal 分類名 As String,  _
                    ByVal M属名_学名 As String,  _
                    ByVal M属名_日本語表記 As String,  _
                    ByVal 上位分類学名 As String,  _
                    ByVal 上位分類和名 As String,  _
                    ByVal M種名_学名 As String,  _
                    ByVal M種名_日本語表記 As String,  _
                    ByVal 和名 As String,  _
                    ByVal 命名者 As String,  _
                    ByVal 採取者 As String,  _
                    ByVal 選択マーク1 As Boolean,  _
                    ByVal 選択マーク2 As Boolean,  _
                    ByVal 選択マーク3 As Boolean) As Q標本抽出Row
            Dim rowQ標本抽出Row As Q標本抽出Row = CType(Me.NewRow,Q標本抽出Row)
            Dim columnValuesArray() As Object = New Object() {整理番号, 数字整理番号, 分類CD, 属CD, 種CD, 採取日, 大きさ, 所在地名, 産地CD, 産地名称, 時代区分, 時代名称, 時代, 地層, 産地住所, 分類名, M属名_学名, M属名_日本語表記, 上位分類学名, 上位分類和名, M種名_学名, M種名_日本語表記, 和名, 命名者, 採取者, 選択マーク1, 選択マーク2, 選択マーク3}
            rowQ標本抽出Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ標本抽出Row)
            Return rowQ標本抽出Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q標本抽出DataTable = CType(MyBase.Clone,Q標本抽出DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q標本抽出DataTable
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
        
    End Class
    
End Class
