' Edits the label layout definitions kept in Mラベル定義 and lets the user save, copy, delete and
' preview them. On load the form fills the item and definition tables, binds the definition list
' and the eight item combos, and shows the chosen row in the fields. FieldsToRow copies the fields
' into a detached row, and that one path serves saving, change detection and preview. bNewRec
' decides whether SaveDef inserts or updates. shownDef holds the fields as they were last shown,
' and HasChanges compares against it when the form closes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class LabelDefForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ShowDef puts these defaults in the font labels when a font column is null or empty. They are
    ''' text because they live in labels; FieldsToRow parses the size and style back into numbers.
    ''' </summary>
    Friend Const DEFAULT_FONT As String = "ＭＳ Ｐ明朝"                '初期フォント
    Friend Const DEFAULT_FONT_SIZE As String = "10"                    '初期フォントサイズ
    Friend Const DEFAULT_FONT_STYLE As String = "0"                    '初期フォントスタイル

    ''' <summary>
    ''' True while the fields describe a definition that is not yet in the table. With it set,
    ''' SaveDef inserts instead of updating, and cmdDelete_Click only redisplays instead of
    ''' deleting.
    ''' </summary>
    Private bNewRec As Boolean                                          '新規レコード追加フラグ

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    ''' <summary>
    ''' Slot 0 of txtTitles and cmbLines is Nothing so that line n uses slot n, while the three font
    ''' arrays use slot 0 for the titles. The loops over 1 To 8 and 0 To 8 depend on this layout.
    ''' </summary>
    Private txtTitles() As TextBox                                      '行1-8の見出し
    Private cmbLines() As ComboBox                                      '行1-8の印字項目
    Private lblFonts() As Label                                         'フォント(0:見出し 1-8:行1-8)
    Private lblFontSizes() As Label
    Private lblFontStyles() As Label
    ''' <summary>
    ''' A detached snapshot built by FieldsDef at the end of ShowDef, so it holds field values after
    ''' the same conversions HasChanges applies.
    ''' </summary>
    Private shownDef As SpecimenDataSet.Mラベル定義Row                  '表示した時の各項目の値

    Private Sub LabelDefForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The arrays must exist before the list's DataSource is set below, since that can raise
        ' SelectedIndexChanged and so reach ShowDef, which indexes them.
        txtTitles = New TextBox() {Nothing, txtTitle1, txtTitle2, txtTitle3, txtTitle4, txtTitle5, txtTitle6, txtTitle7, txtTitle8}
        cmbLines = New ComboBox() {Nothing, cmbLine1L, cmbLine2L, cmbLine3L, cmbLine4L, cmbLine5L, cmbLine6L, cmbLine7L, cmbLine8L}
        lblFonts = New Label() {lblFontMidashi, lblFontL1, lblFontL2, lblFontL3, lblFontL4, lblFontL5, lblFontL6, lblFontL7, lblFontL8}
        lblFontSizes = New Label() {lblFontMidashiSize, lblFontSize1, lblFontSize2, lblFontSize3, lblFontSize4, lblFontSize5, lblFontSize6, lblFontSize7, lblFontSize8}
        lblFontStyles = New Label() {lblFontMidashiStyle, lblFontStyle1, lblFontStyle2, lblFontStyle3, lblFontStyle4, lblFontStyle5, lblFontStyle6, lblFontStyle7, lblFontStyle8}

        ' A new definition starts from the form's first values (A4 縦, 2列×3段, 40×30mm, ...), 4 lines, a 10mm
        ' title column and thin lines; its fonts are the defaults.
        With Me.SpecimenDataSet.Mラベル定義
            .用紙Column.DefaultValue = 0S
            .用紙向きColumn.DefaultValue = 0S
            ' These defaults are read from the designer's first field text, so they must be taken
            ' before ShowCurrent overwrites those fields. If txtColNum shows "2", new rows get
            ' ラベル列数 2.
            .ラベル列数Column.DefaultValue = CShort(TextToInteger(txtColNum.Text))
            .ラベル段数Column.DefaultValue = CShort(TextToInteger(txtRowNum.Text))
            .ラベル行数Column.DefaultValue = 4S
            .ラベル幅Column.DefaultValue = TextToSingle(txtLabelWidth.Text)
            .ラベル高Column.DefaultValue = TextToSingle(txtLabelHeight.Text)
            .ラベル間隔横Column.DefaultValue = TextToSingle(txtSpaceWidth.Text)
            .ラベル間隔縦Column.DefaultValue = TextToSingle(txtSpaceHeight.Text)
            .左マージンColumn.DefaultValue = TextToSingle(txtMarginL.Text)
            .上マージンColumn.DefaultValue = TextToSingle(txtMarginT.Text)
            .見出し幅Column.DefaultValue = 10.0!
            .罫線外枠Column.DefaultValue = 0.3!
            .罫線縦区切りColumn.DefaultValue = 0.1!
            .罫線行区切りColumn.DefaultValue = 0.1!
        End With

        ' Both tables are filled before any binding. The combos need their items, and the first
        ' ShowCurrent needs the definition rows.
        Me.M印字項目TableAdapter.Fill(Me.SpecimenDataSet.M印字項目)
        Me.Mラベル定義TableAdapter.Fill(Me.SpecimenDataSet.Mラベル定義)
        ' Each line chooses its item on a list of its own.
        For n As Integer = 1 To 8
            ' Giving each combo its own DataView keeps each one's selection separate. Combos bound
            ' to one shared source would share a current position, so choosing in one would move
            ' the others.
            cmbLines(n).DataSource = New DataView(Me.SpecimenDataSet.M印字項目, "", "表示順", DataViewRowState.CurrentRows)
        Next
        cmbLabelDefList.DataSource = BS_Mラベル定義
        ' Called explicitly so the fields are filled even when binding the list raises no
        ' SelectedIndexChanged, for example when the table is empty.
        ShowCurrent()
    End Sub

    Private Sub cmbLabelDefList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbLabelDefList.SelectedIndexChanged
        ShowCurrent()
    End Sub

    ' Shows the definition chosen in the list, or a new one when there is none.
    Private Sub ShowCurrent()
        Dim row As SpecimenDataSet.Mラベル定義Row = CurrentRow(BS_Mラベル定義)
        ' A missing row means the list is empty. The detached NewMラベル定義Row then carries the column
        ' defaults set in Load.
        bNewRec = row Is Nothing
        ShowDef(If(row, Me.SpecimenDataSet.Mラベル定義.NewMラベル定義Row()))
    End Sub

    ' Shows a definition in the fields; a font with no value is the default font.
    Private Sub ShowDef(ByVal r As SpecimenDataSet.Mラベル定義Row)
        txtDefName.Text = FieldText(r, "ラベル名")
        ' Any stored paper value other than "1" shows as the first choice.
        cmbPaper.SelectedIndex = If(FieldText(r, "用紙") = "1", 1, 0)
        radYoko.Checked = (FieldText(r, "用紙向き") = "1")
        radTate.Checked = Not radYoko.Checked
        txtColNum.Text = FieldText(r, "ラベル列数")
        txtRowNum.Text = FieldText(r, "ラベル段数")
        txtLabelWidth.Text = FieldText(r, "ラベル幅")
        txtLabelHeight.Text = FieldText(r, "ラベル高")
        txtSpaceWidth.Text = FieldText(r, "ラベル間隔横")
        txtSpaceHeight.Text = FieldText(r, "ラベル間隔縦")
        txtMarginL.Text = FieldText(r, "左マージン")
        txtMarginT.Text = FieldText(r, "上マージン")
        txtTitleWidth.Text = FieldText(r, "見出し幅")
        txtLineWRect.Text = FieldText(r, "罫線外枠")
        txtLineWTate.Text = FieldText(r, "罫線縦区切り")
        txtLineWYoko.Text = FieldText(r, "罫線行区切り")
        ' The stored line count is clamped to 1..8 and made zero-based. A stored 12 shows as index
        ' 7 (8 lines), and 0 shows as index 0 (1 line).
        cmbLabelLines.SelectedIndex = Math.Min(Math.Max(TextToInteger(FieldText(r, "ラベル行数")), 1), 8) - 1
        For n As Integer = 1 To 8
            txtTitles(n).Text = FieldText(r, "見出し" & n)
            If r.IsNull("項目ID" & n) Then
                ' A list on a data source goes back to its first item when first set to none.
                cmbLines(n).SelectedIndex = -1
                cmbLines(n).SelectedIndex = -1
            Else
                ' Selecting by value matches the combo's item whose value equals the stored ID.
                cmbLines(n).SelectedValue = r("項目ID" & n)
            End If
        Next
        For i As Integer = 0 To 8
            Dim suffix As String = If(i = 0, "見出し", i.ToString())
            ' Slot 0 reads the columns with suffix 見出し, and slot i reads suffix i. For i = 3 that
            ' is font名3, fontサイズ3 and fontスタイル3.
            lblFonts(i).Text = FieldText(r, "font名" & suffix, DEFAULT_FONT)
            lblFontSizes(i).Text = FieldText(r, "fontサイズ" & suffix, DEFAULT_FONT_SIZE)
            lblFontStyles(i).Text = FieldText(r, "fontスタイル" & suffix, DEFAULT_FONT_STYLE)
        Next
        ' The snapshot is taken from the fields, not from r, so a definition that was just shown
        ' compares equal in HasChanges.
        shownDef = FieldsDef()
    End Sub

    Private Function FieldText(ByVal r As DataRow, ByVal column As String, Optional ByVal ifNone As String = "") As String
        ' Null and empty text both yield ifNone, so a stored empty font name shows the default
        ' font.
        If r.IsNull(column) OrElse r(column).ToString() = "" Then Return ifNone
        Return r(column).ToString()
    End Function

    ' The definition the fields describe, as a row of no table.
    Friend Function FieldsDef() As SpecimenDataSet.Mラベル定義Row
        ' The new row has the table's schema and column defaults but is never added to the table,
        ' so filling it changes nothing stored.
        Dim r As SpecimenDataSet.Mラベル定義Row = Me.SpecimenDataSet.Mラベル定義.NewMラベル定義Row()
        FieldsToRow(r)
        Return r
    End Function

    Private Sub FieldsToRow(ByVal r As SpecimenDataSet.Mラベル定義Row)
        r.ラベル名 = txtDefName.Text.Trim()
        ' SelectedIndex is -1 when nothing is chosen; Max stores 0 in that case.
        r.用紙 = CShort(Math.Max(0, cmbPaper.SelectedIndex))
        r.用紙向き = If(radYoko.Checked, 1S, 0S)
        r.ラベル列数 = CShort(TextToInteger(txtColNum.Text))
        r.ラベル段数 = CShort(TextToInteger(txtRowNum.Text))
        ' Inverse of ShowDef's clamp: index 3 stores 4 lines.
        r.ラベル行数 = CShort(cmbLabelLines.SelectedIndex + 1)
        r.ラベル幅 = TextToSingle(txtLabelWidth.Text)
        r.ラベル高 = TextToSingle(txtLabelHeight.Text)
        r.ラベル間隔横 = TextToSingle(txtSpaceWidth.Text)
        r.ラベル間隔縦 = TextToSingle(txtSpaceHeight.Text)
        r.左マージン = TextToSingle(txtMarginL.Text)
        r.上マージン = TextToSingle(txtMarginT.Text)
        r.見出し幅 = TextToSingle(txtTitleWidth.Text)
        r.罫線外枠 = TextToSingle(txtLineWRect.Text)
        r.罫線縦区切り = TextToSingle(txtLineWTate.Text)
        r.罫線行区切り = TextToSingle(txtLineWYoko.Text)
        For n As Integer = 1 To 8
            r("見出し" & n) = txtTitles(n).Text
            ' SelectedValue is Nothing for a line with no selection. Storing DBNull then lets
            ' ShowDef read it back as no selection.
            r("項目ID" & n) = If(cmbLines(n).SelectedValue, DBNull.Value)
        Next
        For i As Integer = 0 To 8
            Dim suffix As String = If(i = 0, "見出し", i.ToString())
            r("font名" & suffix) = lblFonts(i).Text
            ' The label text is parsed back into numbers: "10.5" becomes 10.5. A style of "3"
            ' becomes 3, the Bold and Italic flags together.
            r("fontサイズ" & suffix) = TextToSingle(lblFontSizes(i).Text)
            r("fontスタイル" & suffix) = CShort(TextToInteger(lblFontStyles(i).Text))
        Next
    End Sub

    ' True when the fields differ from the definition as it was shown.
    Friend Function HasChanges() As Boolean
        ' Nothing until the first ShowDef, so there is nothing to compare.
        If shownDef Is Nothing Then Return False
        Dim now As SpecimenDataSet.Mラベル定義Row = FieldsDef()
        For Each c As DataColumn In now.Table.Columns
            ' Object.Equals compares the boxed values, so equal Singles or two DBNull values count
            ' as unchanged.
            If Not Object.Equals(now(c), shownDef(c)) Then Return True
        Next
        Return False
    End Function

    Private Sub cmdNewDef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewDef.Click
        bNewRec = True
        ' The list keeps its selection, so Cancel or Delete on this unsaved definition goes back
        ' to the chosen one.
        ShowDef(Me.SpecimenDataSet.Mラベル定義.NewMラベル定義Row())
        txtDefName.Focus()
    End Sub

    ' The shown definition becomes a new one under a name of its own, saved by OK.
    Private Sub cmdCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopy.Click
        Dim name As String = txtDefName.Text.Trim() & "のコピー"
        Dim i As Integer = 1
        ' Tries the name, then the name plus 2, 3 and so on, until Find returns -1. If "Aのコピー"
        ' exists but "Aのコピー2" does not, the copy is named "Aのコピー2". The other fields are kept as
        ' they are.
        While BS_Mラベル定義.Find("ラベル名", If(i = 1, name, name & i)) >= 0
            i += 1
        End While
        bNewRec = True
        txtDefName.Text = If(i = 1, name, name & i)
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' An unsaved definition is not in the table, so deleting it just shows the list's chosen
        ' row again.
        If bNewRec Then
            ShowCurrent()
            Exit Sub
        End If
        Dim row As SpecimenDataSet.Mラベル定義Row = CurrentRow(BS_Mラベル定義)
        If MessageBox.Show(Me, "ラベル定義「" & row.ラベル名 & "」を削除します。よろしいですか？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        DeleteDef()
    End Sub

    ' Deletes the definition chosen in the list and shows the next one.
    Friend Sub DeleteDef()
        ' RemoveCurrent marks the row deleted, and Update sends that deletion to the database. The
        ' binding source has then moved to a neighbouring row, which ShowCurrent displays.
        BS_Mラベル定義.RemoveCurrent()
        Me.Mラベル定義TableAdapter.Update(Me.SpecimenDataSet.Mラベル定義)
        ShowCurrent()
    End Sub

    Private Sub cmdFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFontMidashi.Click, cmdFontL1.Click, cmdFontL2.Click, cmdFontL3.Click, cmdFontL4.Click, cmdFontL5.Click, cmdFontL6.Click, cmdFontL7.Click, cmdFontL8.Click
        ' The button order matches the font arrays: 0 is the titles and 1-8 are the lines.
        Dim i As Integer = Array.IndexOf(New Button() {cmdFontMidashi, cmdFontL1, cmdFontL2, cmdFontL3, cmdFontL4, cmdFontL5, cmdFontL6, cmdFontL7, cmdFontL8}, sender)
        Using dlg As New FontDialog
            ' The dialog opens on the font currently shown for that slot.
            dlg.Font = LabelLayout.NewFont(lblFonts(i).Text, lblFontSizes(i).Text, lblFontStyles(i).Text)
            If dlg.ShowDialog(Me) = DialogResult.OK Then ShowFont(i, dlg.Font)
        End Using
    End Sub

    ' Shows a chosen font as the titles' (0) or a line's (1-8).
    Friend Sub ShowFont(ByVal i As Integer, ByVal f As Font)
        lblFonts(i).Text = f.Name
        lblFontSizes(i).Text = f.SizeInPoints.ToString()
        ' The style is stored as its integer flag value, for example Bold is 1.
        lblFontStyles(i).Text = CInt(f.Style).ToString()
    End Sub

    ' Writes the fields into Mラベル定義: a new definition is inserted, the shown one updated. False, writing
    ' nothing, when the name is empty.
    Friend Function SaveDef() As Boolean
        Dim name As String = txtDefName.Text.Trim()
        If name = "" Then Return False
        Dim r As SpecimenDataSet.Mラベル定義Row
        If bNewRec Then
            ' The insert goes straight to the database through the adapter and leaves the
            ' in-memory table untouched. The Fill below then picks the new row up.
            r = FieldsDef()
            Me.Mラベル定義TableAdapter.Insert(r.ラベル名, r.用紙, r.用紙向き, r.ラベル列数, r.ラベル段数, r.ラベル行数, r.見出し幅,
                r.罫線外枠, r.罫線縦区切り, r.罫線行区切り, r.左マージン, r.上マージン, r.ラベル幅, r.ラベル高, r.ラベル間隔横, r.ラベル間隔縦,
                r.見出し1, r.見出し2, r.見出し3, r.見出し4, r.見出し5, r.見出し6, r.見出し7, r.見出し8,
                ItemID(r, 1), ItemID(r, 2), ItemID(r, 3), ItemID(r, 4), ItemID(r, 5), ItemID(r, 6), ItemID(r, 7), ItemID(r, 8),
                r.font名見出し, r.font名1, r.font名2, r.font名3, r.font名4, r.font名5, r.font名6, r.font名7, r.font名8,
                r.fontスタイル見出し, r.fontスタイル1, r.fontスタイル2, r.fontスタイル3, r.fontスタイル4, r.fontスタイル5, r.fontスタイル6, r.fontスタイル7, r.fontスタイル8,
                r.fontサイズ見出し, r.fontサイズ1, r.fontサイズ2, r.fontサイズ3, r.fontサイズ4, r.fontサイズ5, r.fontサイズ6, r.fontサイズ7, r.fontサイズ8)
        Else
            r = CurrentRow(BS_Mラベル定義)
            ' The fields are written into the bound row itself, so a failed Update would leave
            ' those values in the table.
            FieldsToRow(r)
            Try
                Me.Mラベル定義TableAdapter.Update(Me.SpecimenDataSet.Mラベル定義)
            Catch
                ' Undoes every pending change in the table, including the values just copied in,
                ' then rethrows so Save can report the error. The user's edits are still in the
                ' fields.
                Me.SpecimenDataSet.Mラベル定義.RejectChanges()
                Throw
            End Try
        End If
        Me.Mラベル定義TableAdapter.Fill(Me.SpecimenDataSet.Mラベル定義)
        ' The saved definition is found by name. If names repeat, Find gives the first match.
        BS_Mラベル定義.Position = BS_Mラベル定義.Find("ラベル名", name)
        ShowCurrent()
        Return True
    End Function

    Private Function ItemID(ByVal r As SpecimenDataSet.Mラベル定義Row, ByVal n As Integer) As Short?
        ' Nothing becomes a null Short?, which the adapter's Insert receives for a line with no
        ' item.
        If r.IsNull("項目ID" & n) Then Return Nothing
        Return CShort(r("項目ID" & n))
    End Function

    ' Saves as OK does, telling the user what stops it.
    Private Function Save() As Boolean
        Try
            ' A False result here only means the name was empty. Database failures arrive in the
            ' Catch below.
            If SaveDef() Then Return True
            MessageBox.Show(Me, "名称を入力してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtDefName.Focus()
        Catch ex As Exception
            MessageBox.Show(Me, "保存できませんでした。" & vbCrLf & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        Return False
    End Function

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' The form stays open when saving fails. On success, ShowCurrent has already reset
        ' shownDef, so FormClosing asks nothing.
        If Save() Then Me.Close()
    End Sub

    ' Drops the unsaved edits: the definition chosen in the list is shown again.
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Does not close the form; ShowCurrent rebuilds the fields and the snapshot from the
        ' chosen row.
        ShowCurrent()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ' Unsaved edits are saved, dropped or keep the form open, as the user answers.
    Private Sub LabelDefForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If Not HasChanges() Then Exit Sub
        Select Case MessageBox.Show(Me, "変更が保存されていません。保存しますか？", Me.Text, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Case DialogResult.Yes
                ' The form closes only if saving succeeds.
                e.Cancel = Not Save()
            Case DialogResult.Cancel
                e.Cancel = True
        End Select
    End Sub

    Private Sub cmdPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreview.Click
        ' The document is disposed once ShowPrintPreview returns.
        Using doc As LabelDocument = PreviewDocument()
            ShowPrintPreview(Me, doc)
        End Using
    End Sub

    ' A page of the labels the fields describe, 列×段 of them, each line showing its item's name.
    Friend Function PreviewDocument() As LabelDocument
        Dim def As SpecimenDataSet.Mラベル定義Row = FieldsDef()
        Dim sample(7) As String
        For n As Integer = 1 To 8
            sample(n - 1) = If(cmbLines(n).SelectedIndex < 0, "行" & n, cmbLines(n).Text)
        Next
        Dim labels As New List(Of String())
        For i As Integer = 1 To LabelsPerPage(def)
            ' Every label shares this one sample array.
            labels.Add(sample)
        Next
        Return New LabelDocument(def, labels)
    End Function

End Class
