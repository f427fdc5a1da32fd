Partial Public Class MainForm

    Private MControlTableAdapter As New SpecimenDataSetTableAdapters.MControlTableAdapter

    ' True while ShowRecord puts the record into the combos, so their change events leave the record alone.
    Private bShowing As Boolean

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
        bShowing = True
        Me.MControlTableAdapter.Fill(Me.SpecimenDataSet.MControl)
        Me.M分類TableAdapter.Fill(Me.SpecimenDataSet.M分類)
        Me.M属名TableAdapter.Fill(Me.SpecimenDataSet.M属名)
        Me.M種名TableAdapter.Fill(Me.SpecimenDataSet.M種名)
        Me.M産地TableAdapter.Fill(Me.SpecimenDataSet.M産地)
        Me.D化石リストTableAdapter.Fill(Me.SpecimenDataSet.D化石リスト)
        bShowing = False
        ShowMarkNames()
        ShowRecord()
    End Sub

    ' The specimen shown, or Nothing.
    Friend Function CurrentRecord() As SpecimenDataSet.D化石リストRow
        If BS_D化石リスト.Current Is Nothing Then Return Nothing
        Return CType(CType(BS_D化石リスト.Current, DataRowView).Row, SpecimenDataSet.D化石リストRow)
    End Function

    Private Sub BS_D化石リスト_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS_D化石リスト.CurrentChanged
        ShowRecord()
    End Sub

    ' Shows the parts of the record that are not bound: the combos, the date, the species' details and the picture.
    Friend Sub ShowRecord()
        Dim row As SpecimenDataSet.D化石リストRow = CurrentRecord()
        bShowing = True
        SelectValue(cmbTaxon, If(row Is Nothing OrElse row.Is分類CDNull, Nothing, CObj(row.分類CD)))
        ShowGenera(row)
        SelectValue(cmbSource, If(row Is Nothing OrElse row.Is産地CDNull, Nothing, row.産地CD))
        txtCollDate.Text = If(row Is Nothing OrElse row.Is採取日Null, "", row.採取日.ToString("yyyy/MM/dd"))
        bShowing = False
        ReadBindings()
        ShowSpeciesInfo()
        ShowPicture()
    End Sub

    ' The genus list follows the record's 分類CD, the species list its 分類CD and 属CD.
    Private Sub ShowGenera(ByVal row As SpecimenDataSet.D化石リストRow)
        Dim taxon As Integer = If(row Is Nothing OrElse row.Is分類CDNull, -1, row.分類CD)
        Dim genus As Integer = If(row Is Nothing OrElse row.Is属CDNull, -1, row.属CD)
        BS_M属名.Filter = "分類CD=" & taxon
        SelectValue(cmbGenera, CShort(genus))
        BS_M種名.Filter = "分類CD=" & taxon & " AND 属CD=" & genus
        SelectValue(cmbSpecies, CShort(If(row Is Nothing OrElse row.Is種CDNull, -1, row.種CD)))
    End Sub

    ' Selects the item with the value, or none.
    Private Sub SelectValue(ByVal combo As ComboBox, ByVal value As Object)
        combo.SelectedIndex = -1
        If value IsNot Nothing Then combo.SelectedValue = value
    End Sub

    Private Sub ShowSpeciesInfo()
        Dim species As SpecimenDataSet.M種名Row = CurrentRow(BS_M種名)
        Dim genus As SpecimenDataSet.M属名Row = CurrentRow(BS_M属名)
        If cmbGenera.SelectedIndex < 0 Then genus = Nothing
        If cmbSpecies.SelectedIndex < 0 Then species = Nothing
        lblSpcInfo1.Text = If(genus Is Nothing, "", (genus("上位分類学名").ToString & " " & genus("上位分類和名").ToString).Trim)
        lblSpcInfo3.Text = ""
        lblSpcInfo4.Text = ""
        If species Is Nothing Then Exit Sub
        lblSpcInfo3.Text = species("学名").ToString
        If Control.命名者表示 Then lblSpcInfo3.Text = (lblSpcInfo3.Text & " " & species("命名者").ToString).Trim
        lblSpcInfo4.Text = (species("日本語表記").ToString & " " & species("和名").ToString).Trim
    End Sub

    ' A choice in the combos goes into the record; a new 分類 or 属 drops the codes below it.
    Private Sub cmbTaxon_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTaxon.SelectedIndexChanged
        Dim row As SpecimenDataSet.D化石リストRow = CurrentRecord()
        If bShowing OrElse row Is Nothing OrElse cmbTaxon.SelectedValue Is Nothing Then Exit Sub
        row.分類CD = CInt(cmbTaxon.SelectedValue)
        row.Set属CDNull()
        row.Set種CDNull()
        ShowLists(row)
    End Sub

    Private Sub cmbGenera_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGenera.SelectedIndexChanged
        Dim row As SpecimenDataSet.D化石リストRow = CurrentRecord()
        If bShowing OrElse row Is Nothing OrElse cmbGenera.SelectedValue Is Nothing Then Exit Sub
        row.属CD = CShort(cmbGenera.SelectedValue)
        row.Set種CDNull()
        ShowLists(row)
    End Sub

    Private Sub ShowLists(ByVal row As SpecimenDataSet.D化石リストRow)
        bShowing = True
        ShowGenera(row)
        bShowing = False
        ShowSpeciesInfo()
    End Sub

    Private Sub cmbSpecies_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSpecies.SelectedIndexChanged
        Dim row As SpecimenDataSet.D化石リストRow = CurrentRecord()
        If bShowing OrElse row Is Nothing OrElse cmbSpecies.SelectedValue Is Nothing Then Exit Sub
        row.種CD = CShort(cmbSpecies.SelectedValue)
        ShowSpeciesInfo()
    End Sub

    Private Sub cmbSource_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSource.SelectedIndexChanged
        Dim row As SpecimenDataSet.D化石リストRow = CurrentRecord()
        If bShowing OrElse row Is Nothing OrElse cmbSource.SelectedValue Is Nothing Then Exit Sub
        row.産地CD = CStr(cmbSource.SelectedValue)
    End Sub

    Private Const BadDateMessage As String = "採集日が日付ではありません。"

    ' 採取日 from its text: empty text clears it; a text that is no date is refused.
    Friend Function SetCollDate(ByVal text As String) As Boolean
        Dim row As SpecimenDataSet.D化石リストRow = CurrentRecord()
        If row Is Nothing Then Return True
        If text.Trim = "" Then
            row.Set採取日Null()
        ElseIf IsDate(text) Then
            row.採取日 = CDate(text)
        Else
            Return False
        End If
        Return True
    End Function

    Private Sub txtCollDate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCollDate.Validating
        If Not SetCollDate(txtCollDate.Text) Then
            MessageBox.Show(Me, BadDateMessage, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True
        End If
    End Sub

    ' Writes the shown record's edits to the database. A record without a number, or one the table
    ' or the database refuses, is not saved and the user is told why.
    Friend Function SaveRecord() As Boolean
        Dim row As SpecimenDataSet.D化石リストRow = CurrentRecord()
        If row Is Nothing Then Return True
        WriteBindings()
        If Not SetCollDate(txtCollDate.Text) Then
            MessageBox.Show(Me, BadDateMessage, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        If txtNumber.Text.Trim = "" Then
            MessageBox.Show(Me, "整理番号がありません。番号取得で番号を付けてください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        Try
            BS_D化石リスト.EndEdit()
            D化石リストTableAdapter.Update(SpecimenDataSet.D化石リスト)
            Return True
        Catch ex As Exception
            MessageBox.Show(Me, "保存できませんでした。" & vbCrLf & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try
    End Function

    ' Puts what the bound controls hold into the record (the tool buttons take no focus, so no
    ' validation does it). Unchanged values are left alone: writing a new row's key twice trips
    ' its unique constraint on Mono.
    Private Sub WriteBindings()
        For Each b As Binding In BS_D化石リスト.CurrencyManager.Bindings
            Dim source As Object = CType(b.BindingManagerBase.Current, DataRowView)(b.BindingMemberInfo.BindingField)
            If CallByName(b.Control, b.PropertyName, CallType.Get).ToString <> source.ToString Then b.WriteValue()
        Next
    End Sub

    ' Shows the record's values in the bound controls, or empties them when there is none: Mono
    ' refreshes them neither after CancelEdit nor when the list goes empty.
    Private Sub ReadBindings()
        Dim shown As Boolean = CurrentRecord() IsNot Nothing
        For Each b As Binding In BS_D化石リスト.CurrencyManager.Bindings
            If shown Then
                b.ReadValue()
            Else
                CallByName(b.Control, b.PropertyName, CallType.Let, If(TypeOf b.Control Is CheckBox, CObj(False), ""))
            End If
        Next
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        If SaveRecord() Then BS_D化石リスト.MoveFirst()
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        If SaveRecord() Then BS_D化石リスト.MovePrevious()
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        If SaveRecord() Then BS_D化石リスト.MoveNext()
    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        If SaveRecord() Then BS_D化石リスト.MoveLast()
    End Sub

    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing validates the fields first: a bad date has been told then and has set e.Cancel; Yes clears it.
        e.Cancel = (e.Cancel OrElse Not SaveRecord()) AndAlso MessageBox.Show(Me, "保存せずに終了しますか?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No
    End Sub

    ' Drops the shown record's unsaved edits (a new record goes away).
    Private Sub btnUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUndo.Click
        BS_D化石リスト.CancelEdit()
        Dim row As SpecimenDataSet.D化石リストRow = CurrentRecord()
        If row IsNot Nothing AndAlso row.RowState <> DataRowState.Unchanged Then row.RejectChanges()
        ShowRecord()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        If Not SaveRecord() Then Exit Sub
        ' Mono's AddNew stays on the old row, so the new one is made current here.
        BS_D化石リスト.Position = BS_D化石リスト.IndexOf(BS_D化石リスト.AddNew())
        txtNumber.Focus()
    End Sub

    Private Sub cmdNewNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewNumber.Click
        Dim message As String = ""
        Dim number As String = NewNumber(message)
        If number Is Nothing Then
            MessageBox.Show(Me, message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            txtNumber.Text = number
            txtNumber.DataBindings(0).WriteValue()
        End If
    End Sub

    ' The next free 整理番号. 標本番号取得方法 0: the number after the highest one (same width).
    ' 1: the record's 分類CD, 属CD and 種CD, each as wide as its MaxValue, then the next free serial
    ' filling the 11 places; each code must lie in its Min-Max or 特殊Min-特殊Max range.
    Friend Function NewNumber(ByRef message As String) As String
        Dim numbers As New List(Of String)
        For Each r As SpecimenDataSet.D化石リストRow In SpecimenDataSet.D化石リスト.Rows
            If r.RowState <> DataRowState.Deleted AndAlso Not r.IsNull("整理番号") Then numbers.Add(r.整理番号)
        Next
        Dim prefix As String = ""
        If Control.標本番号取得方法 = 1 Then
            Dim row As SpecimenDataSet.D化石リストRow = CurrentRecord()
            If row.Is分類CDNull OrElse row.Is属CDNull OrElse row.Is種CDNull Then
                message = "分類・属・種を選んでから番号を取得してください。"
                Return Nothing
            End If
            Dim c As SpecimenDataSet.MControlRow = Control
            Dim parts(,) As Integer = {{row.分類CD, c.分類MinValue, c.分類MaxValue, c.分類特殊MinValue, c.分類特殊MaxValue},
                                       {row.属CD, c.属MinValue, c.属MaxValue, c.属特殊MinValue, c.属特殊MaxValue},
                                       {row.種CD, c.種MinValue, c.種MaxValue, c.種特殊MinValue, c.種特殊MaxValue}}
            For i As Integer = 0 To 2
                Dim code As Integer = parts(i, 0)
                If Not ((code >= parts(i, 1) AndAlso code <= parts(i, 2)) OrElse (code >= parts(i, 3) AndAlso code <= parts(i, 4))) Then
                    message = "分類・属・種のコードが環境設定の範囲にありません。"
                    Return Nothing
                End If
                prefix &= code.ToString.PadLeft(Math.Max(parts(i, 2), parts(i, 4)).ToString.Length, "0"c)
            Next
        End If
        Dim width As Integer = If(prefix = "", 1, txtNumber.MaxLength - prefix.Length)
        Dim last As Long = 0
        For Each n As String In numbers
            Dim serial As Long
            If n.StartsWith(prefix) AndAlso Long.TryParse(n.Substring(prefix.Length), serial) AndAlso serial >= last Then
                last = serial
                If prefix = "" Then width = n.Length
            End If
        Next
        Return prefix & (last + 1).ToString.PadLeft(width, "0"c)
    End Function

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If CurrentRecord() Is Nothing Then Exit Sub
        If MessageBox.Show(Me, "整理番号 " & txtNumber.Text & " を削除しますか?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            DeleteRecord()
        End If
    End Sub

    Friend Sub DeleteRecord()
        BS_D化石リスト.RemoveCurrent()
        D化石リストTableAdapter.Update(SpecimenDataSet.D化石リスト)
    End Sub

    ' The picture column of the checked slot.
    Private Function PictureColumn() As String
        If radPicture2.Checked Then Return "写真パス2"
        If radPicture3.Checked Then Return "写真パス3"
        Return "写真パス"
    End Function

    ' A picture's file from its stored path: under 画像パス when 画像パス指定方法 is 1 (relative); "" when none.
    Friend Shared Function PictureFile(ByVal control As SpecimenDataSet.MControlRow, ByVal stored As Object) As String
        If IsDBNull(stored) OrElse CStr(stored) = "" Then Return ""
        If control.画像パス指定方法 = 1 AndAlso Not control.Is画像パスNull Then Return IO.Path.Combine(control.画像パス, CStr(stored))
        Return CStr(stored)
    End Function

    Private Sub ShowPicture()
        Dim row As SpecimenDataSet.D化石リストRow = CurrentRecord()
        txtPicPath.Text = If(row Is Nothing, "", row(PictureColumn).ToString)
        If picSpecies.Image IsNot Nothing Then picSpecies.Image.Dispose()
        picSpecies.Image = Nothing
        Dim file As String = If(row Is Nothing, "", PictureFile(Control, row(PictureColumn)))
        If file <> "" AndAlso IO.File.Exists(file) Then
            Using img As Image = Image.FromFile(file)
                picSpecies.Image = New Bitmap(img)
            End Using
        End If
    End Sub

    Private Sub radPicture_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radPicture1.CheckedChanged, radPicture2.CheckedChanged, radPicture3.CheckedChanged
        If CType(sender, RadioButton).Checked Then ShowPicture()
    End Sub

    Private Sub cmdPicSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicSelect.Click
        If CurrentRecord() Is Nothing Then Exit Sub
        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then SetPicture(OpenFileDialog1.FileName)
    End Sub

    ' Stores the chosen file for the checked slot: relative to 画像パス when 画像パス指定方法 is 1
    ' and the file lies under it, else the full path.
    Friend Sub SetPicture(ByVal file As String)
        Dim folder As String = Control.画像パス
        If Control.画像パス指定方法 = 1 AndAlso folder <> "" AndAlso file.StartsWith(folder.TrimEnd(IO.Path.DirectorySeparatorChar) & IO.Path.DirectorySeparatorChar) Then
            file = file.Substring(folder.TrimEnd(IO.Path.DirectorySeparatorChar).Length + 1)
        End If
        CurrentRecord()(PictureColumn) = file
        ShowPicture()
    End Sub

    ' The picture at its original size in a window of its own; 実寸表示モード 1 opens it maximized.
    Private Sub cmdOrgPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOrgPic.Click
        If picSpecies.Image Is Nothing Then Exit Sub
        Dim viewer As New Form With {.Text = txtNumber.Text & " " & txtPicPath.Text, .AutoScroll = True, .ClientSize = picSpecies.Image.Size,
                                     .WindowState = If(Control.実寸表示モード = 1, FormWindowState.Maximized, FormWindowState.Normal)}
        viewer.Controls.Add(New PictureBox With {.Image = New Bitmap(picSpecies.Image), .SizeMode = PictureBoxSizeMode.AutoSize})
        viewer.Show(Me)
    End Sub

    Private Sub btnFilterOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterOpen.Click
        If Not SaveRecord() Then Exit Sub
        Using dlg As New FilterForm(SpecimenDataSet)
            If dlg.ShowDialog(Me) = DialogResult.OK Then ShowFiltered(dlg.FilterText)
        End Using
    End Sub

    ' Narrows the shown specimens and shows the first one (Mono would keep a position past the narrowed list's end).
    Friend Sub ShowFiltered(ByVal filter As String)
        BS_D化石リスト.MoveFirst()
        BS_D化石リスト.Filter = filter
        ShowRecord()
    End Sub

    ' The master registrations; MainForm's lists show the change after each.
    Private Sub ToolStripEditGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripEditGen.Click, 属登録GToolStripMenuItem.Click
        If Not SaveRecord() Then Exit Sub
        EditGen.ShowDialog(Me)
        EditGen.Dispose()
        RefillMaster(SpecimenDataSet.M属名, M属名TableAdapter)
    End Sub

    Private Sub ToolStripEditSpc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripEditSpc.Click, 種登録SToolStripMenuItem.Click
        If Not SaveRecord() Then Exit Sub
        EditSpc.ShowDialog(Me)
        EditSpc.Dispose()
        RefillMaster(SpecimenDataSet.M種名, M種名TableAdapter)
    End Sub

    Private Sub ToolStripEditSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripEditSource.Click, 産地登録ToolStripMenuItem.Click
        Call New SpecimenDataSetTableAdapters.M所在地TableAdapter().Fill(SpecimenDataSet.M所在地)
        Call New SpecimenDataSetTableAdapters.M時代区分TableAdapter().Fill(SpecimenDataSet.M時代区分)
        EditMasterTable("産地登録", SpecimenDataSet.M産地, M産地TableAdapter,
                        Sub(dlg)
                            dlg.AddLookup("所在地", SpecimenDataSet.M所在地, "所在地名", "所在地CD")
                            dlg.AddLookup("時代区分", SpecimenDataSet.M時代区分, "時代名称", "時代区分CD")
                        End Sub)
    End Sub

    Private Sub 分類登録ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 分類登録ToolStripMenuItem.Click
        EditMasterTable("分類登録", SpecimenDataSet.M分類, M分類TableAdapter)
    End Sub

    Private Sub 時代区分登録ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 時代区分登録ToolStripMenuItem.Click
        EditMasterTable("時代区分登録", SpecimenDataSet.M時代区分, New SpecimenDataSetTableAdapters.M時代区分TableAdapter)
    End Sub

    Private Sub 都道府県国登録PToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 都道府県国登録PToolStripMenuItem.Click
        EditMasterTable("都道府県・国登録", SpecimenDataSet.M所在地, New SpecimenDataSetTableAdapters.M所在地TableAdapter)
    End Sub

    Private Sub 自治体ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自治体ToolStripMenuItem.Click
        EditMasterTable("自治体登録", SpecimenDataSet.M自治体, New SpecimenDataSetTableAdapters.M自治体TableAdapter)
    End Sub

    Private Sub EditMasterTable(ByVal title As String, ByVal table As DataTable, ByVal adapter As Object, Optional ByVal lookups As Action(Of EditMaster) = Nothing)
        If Not SaveRecord() Then Exit Sub
        RefillMaster(table, adapter)
        Using dlg As New EditMaster(title, table, Sub() adapter.Update(table))
            If lookups IsNot Nothing Then lookups(dlg)
            dlg.ShowDialog(Me)
        End Using
        RefillMaster(table, adapter)
    End Sub

    ' Reads a master table anew, leaving the shown record as it is.
    Private Sub RefillMaster(ByVal table As DataTable, ByVal adapter As Object)
        bShowing = True
        adapter.Fill(table)
        bShowing = False
        ShowRecord()
    End Sub

    Friend Sub ShowMarkNames()
        lblMark1.Text = Control.Mark1名
        lblMark2.Text = Control.Mark2名
        lblMark3.Text = Control.Mark3名
    End Sub

End Class
