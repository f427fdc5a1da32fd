' MainForm's 表示, ﾂｰﾙ, 環境設定, ヘルプ and 終了 menu items: each handler asks what it needs with its dialog and
' calls the Friend functions below (or DataTools), which tests call directly.
Partial Public Class MainForm

    Private Const DataFileFilter As String = "データファイル (*.db)|*.db|すべてのファイル (*.*)|*.*"

    Private Sub サムネイル画面SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles サムネイル画面SToolStripMenuItem.Click
        ' SaveRecord runs before every tool except the help page and the settings dialog. When it
        ' returns False, the user has already been told why: a bad date, a missing 整理番号 or a
        ' refused update. The tool then stops.
        If Not SaveRecord() Then Exit Sub
        Dim thumbnails As New ThumbnailForm(Control)
        ' The warning needs three things: the thumbnail form cut the list, サム制限警告 is not null, and
        ' it is True. Is サム制限警告Null is tested first because reading a null column of a typed row
        ' throws.
        If thumbnails.LimitCut AndAlso Not Control.Isサム制限警告Null AndAlso Control.サム制限警告 Then
            MessageBox.Show(Me, "標本が " & thumbnails.TotalCount & " 件あり、表示数の上限を超えています。" & vbCrLf & "先頭の " & thumbnails.ShownCount & " 件を表示します。",
                            Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' Show, not ShowDialog, so the thumbnail window stays open beside the main form while the
        ' user goes on working.
        thumbnails.Show(Me)
    End Sub

    Private Sub 標本データのﾃｷｽﾄ出力CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 標本データのﾃｷｽﾄ出力CToolStripMenuItem.Click
        If Not SaveRecord() Then Exit Sub
        Using dlg As New SaveFileDialog With {.FileName = "標本データ.txt", .Filter = "テキストファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"}
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Try
                ' The count that DataTools.ExportText returns is only reported to the user;
                ' nothing else uses it.
                Dim count As Integer = DataTools.ExportText(dlg.FileName)
                MessageBox.Show(Me, count & " 件の標本データを出力しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                ShowToolError("出力できませんでした。", ex)
            End Try
        End Using
    End Sub

    Private Sub 選択マークの一括設定SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 選択マークの一括設定SToolStripMenuItem.Click
        If Not SaveRecord() Then Exit Sub
        ' MarkForm gets the number of specimens the current filter shows, which is how many
        ' SetMarks will touch.
        Using dlg As New MarkForm(Control, BS_D化石リスト.Count)
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Try
                SetMarks(dlg.MarkNumber, dlg.MarkValue)
            Catch ex As Exception
                ' RejectChanges returns every row of D化石リスト to its last accepted values, so marks
                ' set in memory do not outlive a failed save. SaveRecord has already written the
                ' shown record's own edits.
                SpecimenDataSet.D化石リスト.RejectChanges()
                ShowToolError("選択マークを保存できませんでした。", ex)
            End Try
        End Using
    End Sub

    ' Sets (value True) or clears 選択マーク1-3 of every specimen BS_D化石リスト shows and saves them.
    ' Returns the number of specimens.
    Friend Function SetMarks(ByVal mark As Integer, ByVal value As Boolean) As Integer
        ' A mark of 2 gives the column 選択マーク2. A number with no such column throws on the first
        ' row, or on none when the list is empty.
        Dim column As String = "選択マーク" & mark
        ' Only the rows the binding source lists are taken, so specimens hidden by the filter keep
        ' their marks. They are copied first because changing a filtered or sorted column could
        ' reorder or drop views while looping.
        Dim rows As List(Of DataRow) = BS_D化石リスト.List.Cast(Of DataRowView).Select(Function(v) v.Row).ToList()
        For Each row As DataRow In rows
            row(column) = value
        Next
        ' One Update sends every changed row of the table. If it throws, the caller's
        ' RejectChanges undoes all the new values.
        D化石リストTableAdapter.Update(SpecimenDataSet.D化石リスト)
        ' ResetBindings(False) makes the bound mark check boxes reread the current row. ShowRecord
        ' then refreshes the unbound parts.
        BS_D化石リスト.ResetBindings(False)
        ShowRecord()
        ' The count includes rows whose mark already had the value.
        Return rows.Count
    End Function

    Private Sub 環境設定EToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 環境設定EToolStripMenuItem.Click
        ' SettingsForm edits the MControl rows in place. Every path except a successful save calls
        ' RejectChanges, so a cancelled or failed edit leaves no changed values behind.
        Using dlg As New SettingsForm(SpecimenDataSet.MControl)
            If dlg.ShowDialog(Me) = DialogResult.OK Then
                Try
                    SaveSettings()
                Catch ex As Exception
                    SpecimenDataSet.MControl.RejectChanges()
                    ShowToolError("環境設定を保存できませんでした。", ex)
                End Try
            Else
                SpecimenDataSet.MControl.RejectChanges()
            End If
        End Using
    End Sub

    ' Writes the edited MControl row to the database and shows the mark names.
    Friend Sub SaveSettings()
        MControlTableAdapter.Update(SpecimenDataSet.MControl)
        ' The labels are re-read so that renamed marks show at once.
        ShowMarkNames()
    End Sub

    Private Sub データバックアップBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles データバックアップBToolStripMenuItem.Click
        If Not SaveRecord() Then Exit Sub
        ' The suggested name carries today's date as eight digits in yyyyMMdd form. The user may
        ' change it.
        Using dlg As New SaveFileDialog With {.FileName = "SpecimenManager_" & Now.ToString("yyyyMMdd") & ".db", .Filter = DataFileFilter}
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Try
                DataTools.BackupDatabase(dlg.FileName)
                MessageBox.Show(Me, "バックアップを作成しました。" & vbCrLf & dlg.FileName, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                ShowToolError("バックアップできませんでした。", ex)
            End Try
        End Using
    End Sub

    Private Sub データの復旧RToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles データの復旧RToolStripMenuItem.Click
        ' The question comes before SaveRecord, so answering No saves nothing and changes nothing.
        If MessageBox.Show(Me, "現在のデータをバックアップの内容で置き換えます。よろしいですか?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        If Not SaveRecord() Then Exit Sub
        Using dlg As New OpenFileDialog With {.Filter = DataFileFilter}
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Try
                RestoreFrom(dlg.FileName)
                MessageBox.Show(Me, "データを復旧しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                ShowToolError("復旧できませんでした。", ex)
            End Try
        End Using
    End Sub

    ' Copies the backup over the database and shows its data.
    Friend Sub RestoreFrom(ByVal file As String)
        DataTools.RestoreDatabase(file)
        ' LoadData refills every table the form shows. Without it the form would keep showing the
        ' data from before the restore.
        LoadData()
    End Sub

    Private Sub データベースの最適化DToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles データベースの最適化DToolStripMenuItem.Click
        If Not SaveRecord() Then Exit Sub
        Try
            DataTools.OptimizeDatabase()
            MessageBox.Show(Me, "データベースを最適化しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ShowToolError("最適化できませんでした。", ex)
        End Try
    End Sub

    Private Sub 旧版ﾃﾞｰﾀからの移行MToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 旧版ﾃﾞｰﾀからの移行MToolStripMenuItem.Click
        If Not SaveRecord() Then Exit Sub
        Using dlg As New OpenFileDialog With {.Title = "旧版のデータファイル", .Filter = DataFileFilter}
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Try
                Dim count As Integer = MigrateFrom(dlg.FileName)
                ' MigrateOldData keeps existing rows with the same code or 整理番号, so the count
                ' covers only rows actually added.
                MessageBox.Show(Me, count & " 件のデータを取り込みました。" & vbCrLf & "(同じコード・整理番号のデータは現在のものを残しています)", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                ShowToolError("取り込めませんでした。", ex)
            End Try
        End Using
    End Sub

    ' Brings the older file's specimens and masters in (rows already here are kept) and shows them.
    ' Returns the number of rows added.
    Friend Function MigrateFrom(ByVal file As String) As Integer
        Dim count As Integer = DataTools.MigrateOldData(file)
        LoadData()
        Return count
    End Function

    Private Sub トピックの検索HToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles トピックの検索HToolStripMenuItem.Click
        ' Checked first so that a missing page is reported with its full path.
        If Not IO.File.Exists(HelpFile) Then
            MessageBox.Show(Me, "ヘルプファイルが見つかりません。" & vbCrLf & HelpFile, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Under Mono this runs the viewer that the MONO_HELP_VIEWER variable names.
        Help.ShowHelp(Me, HelpFile)
    End Sub

    ' The help page that ships beside the program.
    Friend ReadOnly Property HelpFile() As String
        Get
            ' BaseDirectory is the program's folder, not the working directory, so the page is
            ' found wherever the program is started from.
            Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Help.html")
        End Get
    End Property

    ' Closing the window saves the record (FormClosing).
    Private Sub 終了EToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了EToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ShowToolError(ByVal message As String, ByVal ex As Exception)
        ' Every tool's Catch uses this. The tool's own message goes on the first line and the
        ' exception's text on the next.
        MessageBox.Show(Me, message & vbCrLf & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

End Class
