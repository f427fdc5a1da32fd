Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("SpecimenDataSet"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet

    Private tableD化石リスト As D化石リストDataTable

    Private tableD巡検日誌 As D巡検日誌DataTable

    Private tableM印字項目 As M印字項目DataTable

    Private tableM時代区分 As M時代区分DataTable

    Private tableM自治体 As M自治体DataTable

    Private tableM種名 As M種名DataTable

    Private tableM所在地 As M所在地DataTable

    Private tableM属名 As M属名DataTable

    Private tableM分類 As M分類DataTable

    Private tableQ印字項目 As Q印字項目DataTable

    Private tableQ時代分類クロスデータ As Q時代分類クロスデータDataTable

    Private tableQ時代別分類別集計 As Q時代別分類別集計DataTable

    Private tableQ巡検日誌 As Q巡検日誌DataTable

    Private tableQ図鑑 As Q図鑑DataTable

    Private tableQ図鑑2 As Q図鑑2DataTable

    Private tableQ標本リスト As Q標本リストDataTable

    Private tableQ標本リスト計数 As Q標本リスト計数DataTable

    Private tableQ標本抽出 As Q標本抽出DataTable

    Private _tableQ分類_時代 As _Q分類_時代DataTable

    Private tableQ分類別標本数 As Q分類別標本数DataTable

    Private tableMラベル定義 As Mラベル定義DataTable

    Private tableQ標本サムネイル As Q標本サムネイルDataTable

    Private tableQテキスト出力 As Qテキスト出力DataTable

    Private tableMControl As MControlDataTable

    Private tableM産地 As M産地DataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("D化石リスト")) Is Nothing) Then
                MyBase.Tables.Add(New D化石リストDataTable(ds.Tables("D化石リスト")))
            End If
            If (Not (ds.Tables("D巡検日誌")) Is Nothing) Then
                MyBase.Tables.Add(New D巡検日誌DataTable(ds.Tables("D巡検日誌")))
            End If
            If (Not (ds.Tables("M印字項目")) Is Nothing) Then
                MyBase.Tables.Add(New M印字項目DataTable(ds.Tables("M印字項目")))
            End If
            If (Not (ds.Tables("M時代区分")) Is Nothing) Then
                MyBase.Tables.Add(New M時代区分DataTable(ds.Tables("M時代区分")))
            End If
            If (Not (ds.Tables("M自治体")) Is Nothing) Then
                MyBase.Tables.Add(New M自治体DataTable(ds.Tables("M自治体")))
            End If
            If (Not (ds.Tables("M種名")) Is Nothing) Then
                MyBase.Tables.Add(New M種名DataTable(ds.Tables("M種名")))
            End If
            If (Not (ds.Tables("M所在地")) Is Nothing) Then
                MyBase.Tables.Add(New M所在地DataTable(ds.Tables("M所在地")))
            End If
            If (Not (ds.Tables("M属名")) Is Nothing) Then
                MyBase.Tables.Add(New M属名DataTable(ds.Tables("M属名")))
            End If
            If (Not (ds.Tables("M分類")) Is Nothing) Then
                MyBase.Tables.Add(New M分類DataTable(ds.Tables("M分類")))
            End If
            If (Not (ds.Tables("Q印字項目")) Is Nothing) Then
                MyBase.Tables.Add(New Q印字項目DataTable(ds.Tables("Q印字項目")))
            End If
            If (Not (ds.Tables("Q時代分類クロスデータ")) Is Nothing) Then
                MyBase.Tables.Add(New Q時代分類クロスデータDataTable(ds.Tables("Q時代分類クロスデータ")))
            End If
            If (Not (ds.Tables("Q時代別分類別集計")) Is Nothing) Then
                MyBase.Tables.Add(New Q時代別分類別集計DataTable(ds.Tables("Q時代別分類別集計")))
            End If
            If (Not (ds.Tables("Q巡検日誌")) Is Nothing) Then
                MyBase.Tables.Add(New Q巡検日誌DataTable(ds.Tables("Q巡検日誌")))
            End If
            If (Not (ds.Tables("Q図鑑")) Is Nothing) Then
                MyBase.Tables.Add(New Q図鑑DataTable(ds.Tables("Q図鑑")))
            End If
            If (Not (ds.Tables("Q図鑑2")) Is Nothing) Then
                MyBase.Tables.Add(New Q図鑑2DataTable(ds.Tables("Q図鑑2")))
            End If
            If (Not (ds.Tables("Q標本リスト")) Is Nothing) Then
                MyBase.Tables.Add(New Q標本リストDataTable(ds.Tables("Q標本リスト")))
            End If
            If (Not (ds.Tables("Q標本リスト計数")) Is Nothing) Then
                MyBase.Tables.Add(New Q標本リスト計数DataTable(ds.Tables("Q標本リスト計数")))
            End If
            If (Not (ds.Tables("Q標本抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q標本抽出DataTable(ds.Tables("Q標本抽出")))
            End If
            If (Not (ds.Tables("Q分類×時代")) Is Nothing) Then
                MyBase.Tables.Add(New _Q分類_時代DataTable(ds.Tables("Q分類×時代")))
            End If
            If (Not (ds.Tables("Q分類別標本数")) Is Nothing) Then
                MyBase.Tables.Add(New Q分類別標本数DataTable(ds.Tables("Q分類別標本数")))
            End If
            If (Not (ds.Tables("Mラベル定義")) Is Nothing) Then
                MyBase.Tables.Add(New Mラベル定義DataTable(ds.Tables("Mラベル定義")))
            End If
            If (Not (ds.Tables("Q標本サムネイル")) Is Nothing) Then
                MyBase.Tables.Add(New Q標本サムネイルDataTable(ds.Tables("Q標本サムネイル")))
            End If
            If (Not (ds.Tables("Qテキスト出力")) Is Nothing) Then
                MyBase.Tables.Add(New Qテキスト出力DataTable(ds.Tables("Qテキスト出力")))
            End If
            If (Not (ds.Tables("MControl")) Is Nothing) Then
                MyBase.Tables.Add(New MControlDataTable(ds.Tables("MControl")))
            End If
            If (Not (ds.Tables("M産地")) Is Nothing) Then
                MyBase.Tables.Add(New M産地DataTable(ds.Tables("M産地")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property D化石リスト() As D化石リストDataTable
        Get
            Return Me.tableD化石リスト
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property D巡検日誌() As D巡検日誌DataTable
        Get
            Return Me.tableD巡検日誌
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M印字項目() As M印字項目DataTable
        Get
            Return Me.tableM印字項目
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M時代区分() As M時代区分DataTable
        Get
            Return Me.tableM時代区分
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M自治体() As M自治体DataTable
        Get
            Return Me.tableM自治体
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M種名() As M種名DataTable
        Get
            Return Me.tableM種名
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M所在地() As M所在地DataTable
        Get
            Return Me.tableM所在地
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M属名() As M属名DataTable
        Get
            Return Me.tableM属名
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M分類() As M分類DataTable
        Get
            Return Me.tableM分類
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Q印字項目() As Q印字項目DataTable
        Get
            Return Me.tableQ印字項目
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Q時代分類クロスデータ() As Q時代分類クロスデータDataTable
        Get
            Return Me.tableQ時代分類クロスデータ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Q時代別分類別集計() As Q時代別分類別集計DataTable
        Get
            Return Me.tableQ時代別分類別集計
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Q巡検日誌() As Q巡検日誌DataTable
        Get
            Return Me.tableQ巡検日誌
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Q図鑑() As Q図鑑DataTable
        Get
            Return Me.tableQ図鑑
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Q図鑑2() As Q図鑑2DataTable
        Get
            Return Me.tableQ図鑑2
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Q標本リスト() As Q標本リストDataTable
        Get
            Return Me.tableQ標本リスト
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Q標本リスト計数() As Q標本リスト計数DataTable
        Get
            Return Me.tableQ標本リスト計数
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Q標本抽出() As Q標本抽出DataTable
        Get
            Return Me.tableQ標本抽出
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property _Q分類_時代() As _Q分類_時代DataTable
        Get
            Return Me._tableQ分類_時代
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Q分類別標本数() As Q分類別標本数DataTable
        Get
            Return Me.tableQ分類別標本数
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Mラベル定義() As Mラベル定義DataTable
        Get
            Return Me.tableMラベル定義
        End Get
    End Property
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.ComponentModel.Browsable(False), _
 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Q標本サムネイル() As Q標本サムネイルDataTable
        Get
            Return Me.tableQ標本サムネイル
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Qテキスト出力() As Qテキスト出力DataTable
        Get
            Return Me.tableQテキスト出力
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MControl() As MControlDataTable
        Get
            Return Me.tableMControl
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M産地() As M産地DataTable
        Get
            Return Me.tableM産地
        End Get
    End Property
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SpecimenDataSet = CType(MyBase.Clone, SpecimenDataSet)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("D化石リスト")) Is Nothing) Then
                MyBase.Tables.Add(New D化石リストDataTable(ds.Tables("D化石リスト")))
            End If
            If (Not (ds.Tables("D巡検日誌")) Is Nothing) Then
                MyBase.Tables.Add(New D巡検日誌DataTable(ds.Tables("D巡検日誌")))
            End If
            If (Not (ds.Tables("M印字項目")) Is Nothing) Then
                MyBase.Tables.Add(New M印字項目DataTable(ds.Tables("M印字項目")))
            End If
            If (Not (ds.Tables("M時代区分")) Is Nothing) Then
                MyBase.Tables.Add(New M時代区分DataTable(ds.Tables("M時代区分")))
            End If
            If (Not (ds.Tables("M自治体")) Is Nothing) Then
                MyBase.Tables.Add(New M自治体DataTable(ds.Tables("M自治体")))
            End If
            If (Not (ds.Tables("M種名")) Is Nothing) Then
                MyBase.Tables.Add(New M種名DataTable(ds.Tables("M種名")))
            End If
            If (Not (ds.Tables("M所在地")) Is Nothing) Then
                MyBase.Tables.Add(New M所在地DataTable(ds.Tables("M所在地")))
            End If
            If (Not (ds.Tables("M属名")) Is Nothing) Then
                MyBase.Tables.Add(New M属名DataTable(ds.Tables("M属名")))
            End If
            If (Not (ds.Tables("M分類")) Is Nothing) Then
                MyBase.Tables.Add(New M分類DataTable(ds.Tables("M分類")))
            End If
            If (Not (ds.Tables("Q印字項目")) Is Nothing) Then
                MyBase.Tables.Add(New Q印字項目DataTable(ds.Tables("Q印字項目")))
            End If
            If (Not (ds.Tables("Q時代分類クロスデータ")) Is Nothing) Then
                MyBase.Tables.Add(New Q時代分類クロスデータDataTable(ds.Tables("Q時代分類クロスデータ")))
            End If
            If (Not (ds.Tables("Q時代別分類別集計")) Is Nothing) Then
                MyBase.Tables.Add(New Q時代別分類別集計DataTable(ds.Tables("Q時代別分類別集計")))
            End If
            If (Not (ds.Tables("Q巡検日誌")) Is Nothing) Then
                MyBase.Tables.Add(New Q巡検日誌DataTable(ds.Tables("Q巡検日誌")))
            End If
            If (Not (ds.Tables("Q図鑑")) Is Nothing) Then
                MyBase.Tables.Add(New Q図鑑DataTable(ds.Tables("Q図鑑")))
            End If
            If (Not (ds.Tables("Q図鑑2")) Is Nothing) Then
                MyBase.Tables.Add(New Q図鑑2DataTable(ds.Tables("Q図鑑2")))
            End If
            If (Not (ds.Tables("Q標本リスト")) Is Nothing) Then
                MyBase.Tables.Add(New Q標本リストDataTable(ds.Tables("Q標本リスト")))
            End If
            If (Not (ds.Tables("Q標本リスト計数")) Is Nothing) Then
                MyBase.Tables.Add(New Q標本リスト計数DataTable(ds.Tables("Q標本リスト計数")))
            End If
            If (Not (ds.Tables("Q標本抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q標本抽出DataTable(ds.Tables("Q標本抽出")))
            End If
            If (Not (ds.Tables("Q分類×時代")) Is Nothing) Then
                MyBase.Tables.Add(New _Q分類_時代DataTable(ds.Tables("Q分類×時代")))
            End If
            If (Not (ds.Tables("Q分類別標本数")) Is Nothing) Then
                MyBase.Tables.Add(New Q分類別標本数DataTable(ds.Tables("Q分類別標本数")))
            End If
            If (Not (ds.Tables("Mラベル定義")) Is Nothing) Then
                MyBase.Tables.Add(New Mラベル定義DataTable(ds.Tables("Mラベル定義")))
            End If
            If (Not (ds.Tables("Q標本サムネイル")) Is Nothing) Then
                MyBase.Tables.Add(New Q標本サムネイルDataTable(ds.Tables("Q標本サムネイル")))
            End If
            If (Not (ds.Tables("Qテキスト出力")) Is Nothing) Then
                MyBase.Tables.Add(New Qテキスト出力DataTable(ds.Tables("Qテキスト出力")))
            End If
            If (Not (ds.Tables("MControl")) Is Nothing) Then
                MyBase.Tables.Add(New MControlDataTable(ds.Tables("MControl")))
            End If
            If (Not (ds.Tables("M産地")) Is Nothing) Then
                MyBase.Tables.Add(New M産地DataTable(ds.Tables("M産地")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

End Class
