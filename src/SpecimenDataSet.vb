' Holds a dataset of named tables and keeps typed fields pointing at them. InitClass creates every
' table and registers it in the base Tables collection. InitVars finds each table again by its
' name string and, when asked, has each table rebind its own column fields. SchemaChanged reruns
' that binding whenever a table is removed. The nested D化石リストDataTable defines seventeen columns
' keyed by 整理番号, with typed accessors, row creation, lookup by key and typed change events built
' on the DataTable base.
Option Strict Off
Option Explicit On

Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Sets each typed table field from the base Tables collection by its name string. A table that
    ''' is not present leaves its field Nothing. A table of another class under that name makes
    ''' CType throw InvalidCastException. With initTable True, each table found also refreshes its
    ''' own column fields, so column accessors match the columns that exist now, for example after a
    ''' schema has been read in. The lookups do not depend on each other, so their order does not
    ''' matter.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableD化石リスト = CType(MyBase.Tables("D化石リスト"),D化石リストDataTable)
        ' The Nothing check below skips tables that are absent, so a removed table does not cause
        ' a NullReferenceException while the others are still rebound.
        If (initTable = true) Then
            If (Not (Me.tableD化石リスト) Is Nothing) Then
                Me.tableD化石リスト.InitVars
            End If
        End If
        Me.tableD巡検日誌 = CType(MyBase.Tables("D巡検日誌"),D巡検日誌DataTable)
        If (initTable = true) Then
            If (Not (Me.tableD巡検日誌) Is Nothing) Then
                Me.tableD巡検日誌.InitVars
            End If
        End If
        Me.tableM印字項目 = CType(MyBase.Tables("M印字項目"),M印字項目DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM印字項目) Is Nothing) Then
                Me.tableM印字項目.InitVars
            End If
        End If
        Me.tableM時代区分 = CType(MyBase.Tables("M時代区分"),M時代区分DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM時代区分) Is Nothing) Then
                Me.tableM時代区分.InitVars
            End If
        End If
        Me.tableM自治体 = CType(MyBase.Tables("M自治体"),M自治体DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM自治体) Is Nothing) Then
                Me.tableM自治体.InitVars
            End If
        End If
        Me.tableM種名 = CType(MyBase.Tables("M種名"),M種名DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM種名) Is Nothing) Then
                Me.tableM種名.InitVars
            End If
        End If
        Me.tableM所在地 = CType(MyBase.Tables("M所在地"),M所在地DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM所在地) Is Nothing) Then
                Me.tableM所在地.InitVars
            End If
        End If
        Me.tableM属名 = CType(MyBase.Tables("M属名"),M属名DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM属名) Is Nothing) Then
                Me.tableM属名.InitVars
            End If
        End If
        Me.tableM分類 = CType(MyBase.Tables("M分類"),M分類DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM分類) Is Nothing) Then
                Me.tableM分類.InitVars
            End If
        End If
        Me.tableQ印字項目 = CType(MyBase.Tables("Q印字項目"),Q印字項目DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ印字項目) Is Nothing) Then
                Me.tableQ印字項目.InitVars
            End If
        End If
        Me.tableQ時代分類クロスデータ = CType(MyBase.Tables("Q時代分類クロスデータ"),Q時代分類クロスデータDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ時代分類クロスデータ) Is Nothing) Then
                Me.tableQ時代分類クロスデータ.InitVars
            End If
        End If
        Me.tableQ時代別分類別集計 = CType(MyBase.Tables("Q時代別分類別集計"),Q時代別分類別集計DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ時代別分類別集計) Is Nothing) Then
                Me.tableQ時代別分類別集計.InitVars
            End If
        End If
        Me.tableQ巡検日誌 = CType(MyBase.Tables("Q巡検日誌"),Q巡検日誌DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ巡検日誌) Is Nothing) Then
                Me.tableQ巡検日誌.InitVars
            End If
        End If
        Me.tableQ図鑑 = CType(MyBase.Tables("Q図鑑"),Q図鑑DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ図鑑) Is Nothing) Then
                Me.tableQ図鑑.InitVars
            End If
        End If
        Me.tableQ図鑑2 = CType(MyBase.Tables("Q図鑑2"),Q図鑑2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ図鑑2) Is Nothing) Then
                Me.tableQ図鑑2.InitVars
            End If
        End If
        Me.tableQ標本リスト = CType(MyBase.Tables("Q標本リスト"),Q標本リストDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ標本リスト) Is Nothing) Then
                Me.tableQ標本リスト.InitVars
            End If
        End If
        Me.tableQ標本リスト計数 = CType(MyBase.Tables("Q標本リスト計数"),Q標本リスト計数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ標本リスト計数) Is Nothing) Then
                Me.tableQ標本リスト計数.InitVars
            End If
        End If
        Me.tableQ標本抽出 = CType(MyBase.Tables("Q標本抽出"),Q標本抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ標本抽出) Is Nothing) Then
                Me.tableQ標本抽出.InitVars
            End If
        End If
        ' The lookup key contains × while the field and class names use underscores; renaming the
        ' table means changing this string, not the field name.
        Me._tableQ分類_時代 = CType(MyBase.Tables("Q分類×時代"),_Q分類_時代DataTable)
        If (initTable = true) Then
            If (Not (Me._tableQ分類_時代) Is Nothing) Then
                Me._tableQ分類_時代.InitVars
            End If
        End If
        Me.tableQ分類別標本数 = CType(MyBase.Tables("Q分類別標本数"),Q分類別標本数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ分類別標本数) Is Nothing) Then
                Me.tableQ分類別標本数.InitVars
            End If
        End If
        Me.tableMラベル定義 = CType(MyBase.Tables("Mラベル定義"),Mラベル定義DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMラベル定義) Is Nothing) Then
                Me.tableMラベル定義.InitVars
            End If
        End If
        Me.tableQ標本サムネイル = CType(MyBase.Tables("Q標本サムネイル"),Q標本サムネイルDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ標本サムネイル) Is Nothing) Then
                Me.tableQ標本サムネイル.InitVars
            End If
        End If
        Me.tableQテキスト出力 = CType(MyBase.Tables("Qテキスト出力"),Qテキスト出力DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQテキスト出力) Is Nothing) Then
                Me.tableQテキスト出力.InitVars
            End If
        End If
        Me.tableMControl = CType(MyBase.Tables("MControl"),MControlDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMControl) Is Nothing) Then
                Me.tableMControl.InitVars
            End If
        End If
        Me.tableM産地 = CType(MyBase.Tables("M産地"),M産地DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM産地) Is Nothing) Then
                Me.tableM産地.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset's own settings first, then builds every table and adds it to Tables. The
    ''' order of the Add calls becomes the tables' order in the Tables collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' DataSetName and Namespace name the root element and namespace used when the dataset is
        ' written as XML. GetTypedDataSetSchema also reads Namespace.
        Me.DataSetName = "SpecimenDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SpecimenDataSet.xsd"
        ' With constraints enforced, a duplicate or null 整理番号 in D化石リスト is rejected with an
        ' exception when the row is added, not later.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization of the dataset carry the full schema along with the
        ' data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table's constructor sets its TableName and its columns; adding it to Tables
        ' attaches it to this dataset, which the copying constructor of the table class relies on
        ' through table.DataSet.
        Me.tableD化石リスト = New D化石リストDataTable
        MyBase.Tables.Add(Me.tableD化石リスト)
        Me.tableD巡検日誌 = New D巡検日誌DataTable
        MyBase.Tables.Add(Me.tableD巡検日誌)
        Me.tableM印字項目 = New M印字項目DataTable
        MyBase.Tables.Add(Me.tableM印字項目)
        Me.tableM時代区分 = New M時代区分DataTable
        MyBase.Tables.Add(Me.tableM時代区分)
        Me.tableM自治体 = New M自治体DataTable
        MyBase.Tables.Add(Me.tableM自治体)
        Me.tableM種名 = New M種名DataTable
        MyBase.Tables.Add(Me.tableM種名)
        Me.tableM所在地 = New M所在地DataTable
        MyBase.Tables.Add(Me.tableM所在地)
        Me.tableM属名 = New M属名DataTable
        MyBase.Tables.Add(Me.tableM属名)
        Me.tableM分類 = New M分類DataTable
        MyBase.Tables.Add(Me.tableM分類)
        Me.tableQ印字項目 = New Q印字項目DataTable
        MyBase.Tables.Add(Me.tableQ印字項目)
        Me.tableQ時代分類クロスデータ = New Q時代分類クロスデータDataTable
        MyBase.Tables.Add(Me.tableQ時代分類クロスデータ)
        Me.tableQ時代別分類別集計 = New Q時代別分類別集計DataTable
        MyBase.Tables.Add(Me.tableQ時代別分類別集計)
        Me.tableQ巡検日誌 = New Q巡検日誌DataTable
        MyBase.Tables.Add(Me.tableQ巡検日誌)
        Me.tableQ図鑑 = New Q図鑑DataTable
        MyBase.Tables.Add(Me.tableQ図鑑)
        Me.tableQ図鑑2 = New Q図鑑2DataTable
        MyBase.Tables.Add(Me.tableQ図鑑2)
        Me.tableQ標本リスト = New Q標本リストDataTable
        MyBase.Tables.Add(Me.tableQ標本リスト)
        Me.tableQ標本リスト計数 = New Q標本リスト計数DataTable
        MyBase.Tables.Add(Me.tableQ標本リスト計数)
        Me.tableQ標本抽出 = New Q標本抽出DataTable
        MyBase.Tables.Add(Me.tableQ標本抽出)
        ' This table is registered under the name containing ×, which is the key InitVars uses to
        ' find it again.
        Me._tableQ分類_時代 = New _Q分類_時代DataTable
        MyBase.Tables.Add(Me._tableQ分類_時代)
        Me.tableQ分類別標本数 = New Q分類別標本数DataTable
        MyBase.Tables.Add(Me.tableQ分類別標本数)
        Me.tableMラベル定義 = New Mラベル定義DataTable
        MyBase.Tables.Add(Me.tableMラベル定義)
        Me.tableQ標本サムネイル = New Q標本サムネイルDataTable
        MyBase.Tables.Add(Me.tableQ標本サムネイル)
        Me.tableQテキスト出力 = New Qテキスト出力DataTable
        MyBase.Tables.Add(Me.tableQテキスト出力)
        Me.tableMControl = New MControlDataTable
        MyBase.Tables.Add(Me.tableMControl)
        ' Every table field is assigned here, so after InitClass none of them is Nothing until a
        ' table is removed and InitVars runs again.
        Me.tableM産地 = New M産地DataTable
        MyBase.Tables.Add(Me.tableM産地)
    End Sub
    
    ''' <summary>
    ''' Each ShouldSerialize function returns False, so the serialization that follows the
    ''' ShouldSerialize naming pattern never writes the matching typed table property; the tables
    ''' still travel with the dataset itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeD化石リスト() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeD巡検日誌() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeM印字項目() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeM時代区分() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeM自治体() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeM種名() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeM所在地() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeM属名() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeM分類() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQ印字項目() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQ時代分類クロスデータ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQ時代別分類別集計() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQ巡検日誌() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQ図鑑() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQ図鑑2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQ標本リスト() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQ標本リスト計数() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQ標本抽出() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_Q分類_時代() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQ分類別標本数() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMラベル定義() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQ標本サムネイル() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQテキスト出力() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMControl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeM産地() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reacts only to a Remove action: InitVars runs again, so the field of a removed table becomes
    ''' Nothing instead of still holding the detached table. Add and Refresh actions leave the
    ''' fields as they are.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider for the dataset type. Each call builds a new SpecimenDataSet and adds its
    ''' full schema to xs. It returns a complex type whose only particle is a sequence holding one
    ''' xs:any in the dataset's namespace, so an element from that namespace matches it. The
    ''' returned type is not itself added to xs. A Nothing xs throws at the Add call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As SpecimenDataSet = New SpecimenDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class D化石リストDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are cached references set by InitClass and reset by InitVars. The typed
        ''' column properties and the dataset rely on them, so they must always be rebound after the
        ''' column set changes.
        ''' </summary>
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
        
        ''' <summary>
        ''' The three 選択マーク columns are Boolean flags stored per row; they carry no constraint or
        ''' default in InitClass.
        ''' </summary>
        Private column選択マーク1 As Global.System.Data.DataColumn
        
        Private column選択マーク2 As Global.System.Data.DataColumn
        
        Private column選択マーク3 As Global.System.Data.DataColumn
        
        Private column写真パス2 As Global.System.Data.DataColumn
        
        Private column写真パス3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The TableName set here is the key the dataset's InitVars uses to find this table.
        ''' BeginInit and EndInit bracket the column and constraint setup in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "D化石リスト"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another table; it does not call InitClass, so no
        ''' columns are created and the column fields stay Nothing until InitVars runs.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' dataset values, so a setting that was inherited stays inherited. The source must belong
        ''' to a DataSet, or table.DataSet throws NullReferenceException.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized data; InitVars then
        ''' binds the column fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field. It is Nothing if InitVars ran while no
        ''' column of that name existed.
        ''' </summary>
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
        
        ''' <summary>
        ''' Counts all rows in Rows, deleted ones included, since Rows holds rows in every state.
        ''' Browsable(False) hides it from property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the index to the typed row class. NewRowFromBuilder makes rows created
        ''' by this table that class. An index outside 0 to Count minus 1 throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As D化石リストRow
            Get
                Return CType(Me.Rows(index),D化石リストRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The Changing and Changed events are raised from the OnRowChanging and OnRowChanged
        ''' overrides below, after the base handling.
        ''' </summary>
        Public Event D化石リストRowChanging As D化石リストRowChangeEventHandler
        
        Public Event D化石リストRowChanged As D化石リストRowChangeEventHandler
        
        Public Event D化石リストRowDeleting As D化石リストRowChangeEventHandler
        
        Public Event D化石リストRowDeleted As D化石リストRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewD化石リストRow. The row must belong to this table and not already be in
        ''' Rows. Constraint checks on 整理番号 apply at this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddD化石リストRow(ByVal row As D化石リストRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a detached row, fills it in one step through ItemArray and then adds it. The
        ''' array order must match the column order in InitClass: 整理番号 goes to column 0, 分類CD to
        ''' column 1, and so on through 写真パス3 at column 16. Reordering either side silently puts
        ''' values in the wrong columns. A 12-character 整理番号 exceeds MaxLength 11 and throws when
        ''' ItemArray is set, before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddD化石リストRow(ByVal 整理番号 As String, ByVal 分類CD As Integer, ByVal 属CD As Short, ByVal 種CD As Short, ByVal 採取日 As Date, ByVal 産地CD As String, ByVal 産出場所詳細 As String, ByVal 大きさ As String, ByVal 産状特徴 As String, ByVal 備考 As String, ByVal 写真パス As String, ByVal 採取者 As String, ByVal 選択マーク1 As Boolean, ByVal 選択マーク2 As Boolean, ByVal 選択マーク3 As Boolean, ByVal 写真パス2 As String, ByVal 写真パス3 As String) As D化石リストRow
            Dim rowD化石リストRow As D化石リストRow = CType(Me.NewRow,D化石リストRow)
            Dim columnValuesArray() As Object = New Object() {整理番号, 分類CD, 属CD, 種CD, 採取日, 産地CD, 産出場所詳細, 大きさ, 産状特徴, 備考, 写真パス, 採取者, 選択マーク1, 選択マーク2, 選択マーク3, 写真パス2, 写真パス3}
            rowD化石リストRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowD化石リストRow)
            Return rowD化石リストRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches by the primary key set in InitClass, which is 整理番号 alone, so one
        ''' value is passed. It returns Nothing when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy整理番号(ByVal 整理番号 As String) As D化石リストRow
            Return CType(Me.Rows.Find(New Object() {整理番号}),D化石リストRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so each item is an untyped DataRow that callers cast to D化石リストRow
        ''' themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance made by CreateInstance. InitVars then
        ''' points the clone's column fields at the clone's own columns by name, so its accessors
        ''' never reach into this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As D化石リストDataTable = CType(MyBase.Clone,D化石リストDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base Clone and Copy so the copy is this typed class and not a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New D化石リストDataTable
        End Function
        
        ''' <summary>
        ''' Looks each column up by name. A name that is absent gives Nothing for that field instead
        ''' of an error, so later use of that property fails only when it is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column整理番号 = MyBase.Columns("整理番号")
            Me.column分類CD = MyBase.Columns("分類CD")
            Me.column属CD = MyBase.Columns("属CD")
            Me.column種CD = MyBase.Columns("種CD")
            Me.column採取日 = MyBase.Columns("採取日")
            Me.column産地CD = MyBase.Columns("産地CD")
            Me.column産出場所詳細 = MyBase.Columns("産出場所詳細")
            Me.column大きさ = MyBase.Columns("大きさ")
            Me.column産状特徴 = MyBase.Columns("産状特徴")
            Me.column備考 = MyBase.Columns("備考")
            Me.column写真パス = MyBase.Columns("写真パス")
            Me.column採取者 = MyBase.Columns("採取者")
            Me.column選択マーク1 = MyBase.Columns("選択マーク1")
            Me.column選択マーク2 = MyBase.Columns("選択マーク2")
            Me.column選択マーク3 = MyBase.Columns("選択マーク3")
            Me.column写真パス2 = MyBase.Columns("写真パス2")
            Me.column写真パス3 = MyBase.Columns("写真パス3")
        End Sub
        
        ''' <summary>
        ''' Column ordinals follow the order of the Add calls here, and AddD化石リストRow's value array
        ''' depends on that order. The final True on Constraint1 makes 整理番号 the primary key, which
        ''' FindBy整理番号 and Rows.Find need.
        ''' </summary>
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column整理番号}, true))
            ' Together with the constraint above, a row with a null or repeated 整理番号 is refused
            ' while constraints are enforced.
            Me.column整理番号.AllowDBNull = false
            Me.column整理番号.Unique = true
            ' MaxLength limits string values by character count: 11 for 整理番号, 10 for 産地CD, 50 for
            ' location detail and size, 255 for each photo path and 20 for 採取者. A longer value
            ' throws ArgumentException when it is assigned.
            Me.column整理番号.MaxLength = 11
            Me.column産地CD.MaxLength = 10
            Me.column産出場所詳細.MaxLength = 50
            Me.column大きさ.MaxLength = 50
            ' The two free-text columns get a much larger limit than the other string columns;
            ' columns with no MaxLength set here have no length limit.
            Me.column産状特徴.MaxLength = 536870910
            Me.column備考.MaxLength = 536870910
            Me.column写真パス.MaxLength = 255
            Me.column採取者.MaxLength = 20
            Me.column写真パス2.MaxLength = 255
            Me.column写真パス3.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row; it stays out of the table until AddD化石リストRow or Rows.Add
        ''' is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewD化石リストRow() As D化石リストRow
            Return CType(Me.NewRow,D化石リストRow)
        End Function
        
        ''' <summary>
        ''' Overriding this makes every row the table creates a D化石リストRow, which the casts in Item,
        ''' NewD化石リストRow and the event overrides rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New D化石リストRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(D化石リストRow)
        End Function
        
        ''' <summary>
        ''' The base handling runs first, then the typed event is raised only if a handler is
        ''' attached. The check on the event's backing field skips building event arguments when
        ''' there are no handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.D化石リストRowChangedEvent) Is Nothing) Then
                RaiseEvent D化石リストRowChanged(Me, New D化石リストRowChangeEvent(CType(e.Row,D化石リストRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A handler that throws during the typed Changing event sends the exception to the code
        ''' making the change, after the base OnRowChanging has already run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.D化石リストRowChangingEvent) Is Nothing) Then
                RaiseEvent D化石リストRowChanging(Me, New D化石リストRowChangeEvent(CType(e.Row,D化石リストRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
