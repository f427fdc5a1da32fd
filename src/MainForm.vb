Partial Public Class MainForm

    Private MControlTableAdapter As New SpecimenDataSetTableAdapters.MControlTableAdapter

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    ' The control row (ranges, numbering, picture path, mark names, thumbnails).
    Friend ReadOnly Property Control() As SpecimenDataSet.MControlRow
        Get
            Return SpecimenDataSet.MControl(0)
        End Get
    End Property

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' A new specimen starts unmarked (the mark check boxes show no empty value).
        With Me.SpecimenDataSet.D化石リスト
            .選択マーク1Column.DefaultValue = False
            .選択マーク2Column.DefaultValue = False
            .選択マーク3Column.DefaultValue = False
        End With
        LoadData()
    End Sub

    ' Fills the tables the form shows from the database (at start, and after a restore or a migration).
    Friend Sub LoadData()
        Me.MControlTableAdapter.Fill(Me.SpecimenDataSet.MControl)
        Me.M分類TableAdapter.Fill(Me.SpecimenDataSet.M分類)
        Me.M属名TableAdapter.Fill(Me.SpecimenDataSet.M属名)
        Me.M種名TableAdapter.Fill(Me.SpecimenDataSet.M種名)
        Me.M産地TableAdapter.Fill(Me.SpecimenDataSet.M産地)
        Me.D化石リストTableAdapter.Fill(Me.SpecimenDataSet.D化石リスト)
        ShowMarkNames()
    End Sub

    Friend Sub ShowMarkNames()
        lblMark1.Text = Control.Mark1名
        lblMark2.Text = Control.Mark2名
        lblMark3.Text = Control.Mark3名
    End Sub

End Class
