' 環境設定: edits MainForm's MControl row (code ranges, numbering, pictures, mark names, display and thumbnails).
' OK checks the ranges and closes with DialogResult.OK; MainForm then saves the row, or drops the edits on cancel.
Public Class SettingsForm

    Private ReadOnly table As SpecimenDataSet.MControlDataTable

    Public Sub New(ByVal table As SpecimenDataSet.MControlDataTable)
        InitializeComponent()
        Me.table = table
        BS_MControl.DataSource = table
        Bind(nud分類Min, "Value", "分類MinValue") : Bind(nud分類Max, "Value", "分類MaxValue")
        Bind(nud分類特殊Min, "Value", "分類特殊MinValue") : Bind(nud分類特殊Max, "Value", "分類特殊MaxValue")
        Bind(txt分類備考, "Text", "分類備考")
        Bind(nud属Min, "Value", "属MinValue") : Bind(nud属Max, "Value", "属MaxValue")
        Bind(nud属特殊Min, "Value", "属特殊MinValue") : Bind(nud属特殊Max, "Value", "属特殊MaxValue")
        Bind(txt属備考, "Text", "属備考")
        Bind(nud種Min, "Value", "種MinValue") : Bind(nud種Max, "Value", "種MaxValue")
        Bind(nud種特殊Min, "Value", "種特殊MinValue") : Bind(nud種特殊Max, "Value", "種特殊MaxValue")
        Bind(txt種備考, "Text", "種備考")
        Bind(cmbNumbering, "SelectedIndex", "標本番号取得方法")
        Bind(cmbPicPathMode, "SelectedIndex", "画像パス指定方法")
        Bind(txtPicPath, "Text", "画像パス")
        Bind(cmbOrgPicMode, "SelectedIndex", "実寸表示モード")
        Bind(txtMark1Name, "Text", "Mark1名") : Bind(txtMark2Name, "Text", "Mark2名") : Bind(txtMark3Name, "Text", "Mark3名")
        Bind(chkCityCode, "Checked", "自治体コード使用")
        Bind(chkAuthor, "Checked", "命名者表示")
        Bind(chkAutoPicture, "Checked", "画像自動表示")
        Bind(nudThumbWidth, "Value", "サム幅") : Bind(nudThumbHeight, "Value", "サム高")
        Bind(nudThumbRatio, "Value", "サム画像比率")
        Bind(nudThumbLimit, "Value", "サム標本数制限")
        Bind(chkThumbWarning, "Checked", "サム制限警告")
    End Sub

    Private Sub Bind(ByVal target As Control, ByVal propertyName As String, ByVal column As String)
        target.DataBindings.Add(New Binding(propertyName, BS_MControl, column, True, DataSourceUpdateMode.OnPropertyChanged))
    End Sub

    ' The first range whose minimum lies above its maximum, as a message; "" when all are in order.
    Friend Shared Function RangeError(ByVal row As SpecimenDataSet.MControlRow) As String
        Dim ranges(,) As Object = {{"分類", row.分類MinValue, row.分類MaxValue}, {"分類(特殊)", row.分類特殊MinValue, row.分類特殊MaxValue},
                                   {"属", row.属MinValue, row.属MaxValue}, {"属(特殊)", row.属特殊MinValue, row.属特殊MaxValue},
                                   {"種", row.種MinValue, row.種MaxValue}, {"種(特殊)", row.種特殊MinValue, row.種特殊MaxValue}}
        For i As Integer = 0 To ranges.GetUpperBound(0)
            If CInt(ranges(i, 1)) > CInt(ranges(i, 2)) Then Return ranges(i, 0) & "の最小値が最大値より大きくなっています。"
        Next
        Return ""
    End Function

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Each number box takes the number it shows: on Mono a typed edit may not reach Value, and Me.Validate does nothing
        For Each box As NumericUpDown In grpRange.Controls.OfType(Of NumericUpDown)().Concat(grpThumb.Controls.OfType(Of NumericUpDown)())
            box.Value = Math.Min(box.Maximum, Math.Max(box.Minimum, CDec(Val(box.Text))))
        Next
        BS_MControl.EndEdit()
        Dim message As String = RangeError(table(0))
        If message <> "" Then
            MessageBox.Show(Me, message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
