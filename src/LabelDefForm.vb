<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class LabelDefForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Size and style defaults are held as text, not as numbers, so anything that builds a font
    ''' from them has to parse them first.
    ''' </summary>
    Private Const DEFAULT_FONT As String = "ＭＳ Ｐ明朝"                '初期フォント
    Private Const DEFAULT_FONT_SIZE As String = "10"                    '初期フォントサイズ
    Private Const DEFAULT_FONT_STYLE As String = "0"                    '初期フォントスタイル

    ''' <summary>
    ''' A Boolean field starts as False, so the form treats the current record as existing until
    ''' code sets this flag.
    ''' </summary>
    Private bNewRec As Boolean                                          '新規レコード追加フラグ

    ''' <summary>
    ''' The debugger steps over this constructor because of this attribute. Any setup placed after
    ''' InitializeComponent will not be stepped into either.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components is Nothing when the designer added no components that need disposal, hence
        ' the check. Managed resources are released only when disposing is True, never on the
        ' finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs whether or not disposing is True, so the form's own window handle
        ' and child controls are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

End Class
