Option Strict Off
Option Explicit On

Partial Public Class SpecimenDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class M産地DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "M産地DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        Private Sub M産地DataTable_M産地RowChanging(ByVal sender As Object, ByVal e As M産地RowChangeEvent)

        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class D化石リストRow
        Inherits Global.System.Data.DataRow

        Private tableD化石リスト As D化石リストDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableD化石リスト = CType(Me.Table, D化石リストDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 整理番号() As String
            Get
                Return CType(Me(Me.tableD化石リスト.整理番号Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableD化石リスト.整理番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 分類CD() As Integer
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.分類CDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '分類CD' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableD化石リスト.分類CDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 属CD() As Short
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.属CDColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '属CD' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableD化石リスト.属CDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 種CD() As Short
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.種CDColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '種CD' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableD化石リスト.種CDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 採取日() As Date
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.採取日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '採取日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableD化石リスト.採取日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 産地CD() As String
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.産地CDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '産地CD' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableD化石リスト.産地CDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 産出場所詳細() As String
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.産出場所詳細Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '産出場所詳細' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableD化石リスト.産出場所詳細Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 大きさ() As String
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.大きさColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '大きさ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableD化石リスト.大きさColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 産状特徴() As String
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.産状特徴Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '産状特徴' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableD化石リスト.産状特徴Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 備考() As String
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.備考Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '備考' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableD化石リスト.備考Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 写真パス() As String
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.写真パスColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '写真パス' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableD化石リスト.写真パスColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 採取者() As String
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.採取者Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '採取者' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableD化石リスト.採取者Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 選択マーク1() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.選択マーク1Column), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '選択マーク1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableD化石リスト.選択マーク1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 選択マーク2() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.選択マーク2Column), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '選択マーク2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableD化石リスト.選択マーク2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 選択マーク3() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.選択マーク3Column), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '選択マーク3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableD化石リスト.選択マーク3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 写真パス2() As String
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.写真パス2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '写真パス2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableD化石リスト.写真パス2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 写真パス3() As String
            Get
                Try
                    Return CType(Me(Me.tableD化石リスト.写真パス3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D化石リスト' にある列 '写真パス3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableD化石リスト.写真パス3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is分類CDNull() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.分類CDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set分類CDNull()
            Me(Me.tableD化石リスト.分類CDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is属CDNull() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.属CDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set属CDNull()
            Me(Me.tableD化石リスト.属CDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is種CDNull() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.種CDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set種CDNull()
            Me(Me.tableD化石リスト.種CDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is採取日Null() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.採取日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set採取日Null()
            Me(Me.tableD化石リスト.採取日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is産地CDNull() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.産地CDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set産地CDNull()
            Me(Me.tableD化石リスト.産地CDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is産出場所詳細Null() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.産出場所詳細Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set産出場所詳細Null()
            Me(Me.tableD化石リスト.産出場所詳細Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is大きさNull() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.大きさColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set大きさNull()
            Me(Me.tableD化石リスト.大きさColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is産状特徴Null() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.産状特徴Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set産状特徴Null()
            Me(Me.tableD化石リスト.産状特徴Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is備考Null() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.備考Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set備考Null()
            Me(Me.tableD化石リスト.備考Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is写真パスNull() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.写真パスColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set写真パスNull()
            Me(Me.tableD化石リスト.写真パスColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is採取者Null() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.採取者Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set採取者Null()
            Me(Me.tableD化石リスト.採取者Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is選択マーク1Null() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.選択マーク1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set選択マーク1Null()
            Me(Me.tableD化石リスト.選択マーク1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is選択マーク2Null() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.選択マーク2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set選択マーク2Null()
            Me(Me.tableD化石リスト.選択マーク2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is選択マーク3Null() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.選択マーク3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set選択マーク3Null()
            Me(Me.tableD化石リスト.選択マーク3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is写真パス2Null() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.写真パス2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set写真パス2Null()
            Me(Me.tableD化石リスト.写真パス2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is写真パス3Null() As Boolean
            Return Me.IsNull(Me.tableD化石リスト.写真パス3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set写真パス3Null()
            Me(Me.tableD化石リスト.写真パス3Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class D巡検日誌Row
        Inherits Global.System.Data.DataRow

        Private tableD巡検日誌 As D巡検日誌DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableD巡検日誌 = CType(Me.Table, D巡検日誌DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 日付() As Date
            Get
                Return CType(Me(Me.tableD巡検日誌.日付Column), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableD巡検日誌.日付Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 産地() As String
            Get
                Try
                    Return CType(Me(Me.tableD巡検日誌.産地Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D巡検日誌' にある列 '産地' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableD巡検日誌.産地Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 記録() As String
            Get
                Try
                    Return CType(Me(Me.tableD巡検日誌.記録Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'D巡検日誌' にある列 '記録' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableD巡検日誌.記録Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is産地Null() As Boolean
            Return Me.IsNull(Me.tableD巡検日誌.産地Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set産地Null()
            Me(Me.tableD巡検日誌.産地Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is記録Null() As Boolean
            Return Me.IsNull(Me.tableD巡検日誌.記録Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set記録Null()
            Me(Me.tableD巡検日誌.記録Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class M印字項目Row
        Inherits Global.System.Data.DataRow

        Private tableM印字項目 As M印字項目DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM印字項目 = CType(Me.Table, M印字項目DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Short
            Get
                Return CType(Me(Me.tableM印字項目.IDColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tableM印字項目.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 項目名() As String
            Get
                Try
                    Return CType(Me(Me.tableM印字項目.項目名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M印字項目' にある列 '項目名' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM印字項目.項目名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 表示順() As Short
            Get
                Try
                    Return CType(Me(Me.tableM印字項目.表示順Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M印字項目' にある列 '表示順' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableM印字項目.表示順Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is項目名Null() As Boolean
            Return Me.IsNull(Me.tableM印字項目.項目名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set項目名Null()
            Me(Me.tableM印字項目.項目名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is表示順Null() As Boolean
            Return Me.IsNull(Me.tableM印字項目.表示順Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set表示順Null()
            Me(Me.tableM印字項目.表示順Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class M時代区分Row
        Inherits Global.System.Data.DataRow

        Private tableM時代区分 As M時代区分DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM時代区分 = CType(Me.Table, M時代区分DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 時代区分CD() As Short
            Get
                Return CType(Me(Me.tableM時代区分.時代区分CDColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tableM時代区分.時代区分CDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 時代名称() As String
            Get
                Try
                    Return CType(Me(Me.tableM時代区分.時代名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M時代区分' にある列 '時代名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM時代区分.時代名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 年代() As String
            Get
                Try
                    Return CType(Me(Me.tableM時代区分.年代Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M時代区分' にある列 '年代' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM時代区分.年代Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is時代名称Null() As Boolean
            Return Me.IsNull(Me.tableM時代区分.時代名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set時代名称Null()
            Me(Me.tableM時代区分.時代名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is年代Null() As Boolean
            Return Me.IsNull(Me.tableM時代区分.年代Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set年代Null()
            Me(Me.tableM時代区分.年代Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class M自治体Row
        Inherits Global.System.Data.DataRow

        Private tableM自治体 As M自治体DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM自治体 = CType(Me.Table, M自治体DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 自治体CD() As String
            Get
                Return CType(Me(Me.tableM自治体.自治体CDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableM自治体.自治体CDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 自治体名() As String
            Get
                Try
                    Return CType(Me(Me.tableM自治体.自治体名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M自治体' にある列 '自治体名' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM自治体.自治体名Column) = value
            End Set
        End Property

    End Class

End Class
