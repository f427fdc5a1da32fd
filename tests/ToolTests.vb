' The 表示, ﾂｰﾙ, 環境設定 and 終了 menu jobs, through the functions their handlers call after their dialogs.
Public Class ToolTests

    ''' <summary>
    ''' Builds paths inside the current test's database folder, so NewDatabase must run first.
    ''' </summary>
    Private Shared Function TempFile(ByVal name As String) As String
        Return IO.Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), name)
    End Function

    ''' <summary>
    ''' CInt turns SQLite's Long results into Integers so they compare with Integer literals.
    ''' </summary>
    Private Shared Function Count(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Return CInt(TestDatabase.Scalar(sql, values))
    End Function

    <Fact>
    Public Sub ThumbnailsShowThePicturesUpToTheLimit()
        NewDatabase()
        Dim picture As String = TempFile("a.png")
        Using bmp As New Drawing.Bitmap(40, 20)
            bmp.Save(picture, Drawing.Imaging.ImageFormat.Png)
        End Using
        IO.File.WriteAllText(TempFile("b.png"), "not a picture")
        ' Four specimens: a real 40×20 PNG, a text file named .png, a missing file and no path.
        Database.Execute("INSERT INTO D化石リスト (整理番号, 写真パス) VALUES ('0001', ?), ('0002', ?), ('0003', ?), ('0004', NULL)",
                         picture, TempFile("b.png"), TempFile("missing.png"))
        ' Thumbnails of 100×80 at ratio 0.5, with a limit of 3 specimens.
        Database.Execute("UPDATE MControl SET サム幅 = 100, サム高 = 80, サム画像比率 = 0.5, サム標本数制限 = 3")
        Using form As New MainForm
            form.Show()
            Using thumbnails As New ThumbnailForm(form.Control)
                ' Four specimens are counted, but only three get thumbnails, and the cut is
                ' reported.
                Assert.True(thumbnails.LimitCut)
                Assert.Equal(4, thumbnails.TotalCount)
                ' Each thumbnail is a container whose first child is its PictureBox.
                Dim pictures = thumbnails.flpThumbs.Controls.Cast(Of Control).Select(Function(c) CType(c.Controls(0), PictureBox)).ToList()
                Assert.Equal(3, pictures.Count)
                ' The box is the setting times the ratio: 100×0.5 by 80×0.5 gives 50×40. The 40×20
                ' picture scales by the smaller of 50/40 and 40/20, which is 1.25, giving 50×25
                ' and keeping its shape.
                Assert.Equal(New Drawing.Size(50, 40), pictures(0).Size)
                Assert.Equal(New Drawing.Size(50, 25), pictures(0).Image.Size)
                ' Unreadable and missing files leave the box empty.
                Assert.Null(pictures(1).Image)
                Assert.Null(pictures(2).Image)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ThumbnailCaptionsHoldTheNumberAndTheName()
        NewDatabase()
        ' Only 和名 is filled, and that is the name the caption shows.
        Database.Execute("INSERT INTO M種名 (分類CD, 属CD, 種CD, 和名) VALUES (1, 1, 1, 'アンモナイト')")
        Database.Execute("INSERT INTO D化石リスト (整理番号, 分類CD, 属CD, 種CD) VALUES ('0001', 1, 1, 1)")
        Using form As New MainForm
            form.Show()
            Using thumbnails As New ThumbnailForm(form.Control)
                Dim caption As Control = thumbnails.flpThumbs.Controls(0).Controls(1)
                Assert.Equal("0001" & vbCrLf & "アンモナイト", caption.Text)
                ' The caption is the container's second child. It must sit inside the container
                ' and be at least as tall as its two measured lines.
                Assert.True(caption.Bottom <= caption.Parent.Height AndAlso caption.Height >= TextRenderer.MeasureText(caption.Text, caption.Font).Height)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub TextExportWritesAHeaderLineAndALinePerSpecimen()
        NewDatabase()
        Database.Execute("INSERT INTO M分類 (分類CD, 分類名) VALUES (1, 'アンモナイト')")
        ' The notes hold a tab and a line break, which would otherwise split fields or lines in
        ' the export.
        Database.Execute("INSERT INTO D化石リスト (整理番号, 分類CD, 採取日, 産出場所詳細) VALUES ('0002', 1, '2020-05-03', ?), ('0001', 1, NULL, NULL)",
                         "崖の下" & vbTab & "転石" & vbCrLf & "2個")
        Dim file As String = TempFile("export.txt")
        ' The return is the number of specimens written: one header line plus one line per
        ' specimen, with 22 header columns.
        Assert.Equal(2, DataTools.ExportText(file))
        Dim lines() As String = IO.File.ReadAllLines(file)
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("整理番号" & vbTab & "採取日" & vbTab & "分類CD" & vbTab & "分類名" & vbTab, lines(0))
        Assert.Equal(22, lines(0).Split(CChar(vbTab)).Length)
        ' Rows come out by number, 0001 first though it was inserted second. Its null date leaves
        ' an empty field, and 0002's date is written as yyyy/MM/dd.
        Assert.StartsWith("0001" & vbTab & vbTab & "1" & vbTab & "アンモナイト", lines(1))
        Assert.StartsWith("0002" & vbTab & "2020/05/03" & vbTab & "1" & vbTab & "アンモナイト", lines(2))
        ' The tab and the CRLF in the notes come out as single spaces, so the specimen stays on
        ' one line.
        Assert.Contains(vbTab & "崖の下 転石 2個" & vbTab, lines(2))
    End Sub

    <Fact>
    Public Sub BulkMarksAreSetAndClearedOnTheShownSpecimens()
        NewDatabase()
        Database.Execute("INSERT INTO D化石リスト (整理番号) VALUES ('0001'), ('0002'), ('0003')")
        Using form As New MainForm
            form.Show()
            ' Filtering the binding source directly leaves two shown records. SetMarks returns how
            ' many it marked and leaves 0003 alone, and the check box follows the current record.
            form.BS_D化石リスト.Filter = "整理番号 <> '0003'"
            Assert.Equal(2, form.SetMarks(2, True))
            Assert.Equal(2, Count("SELECT COUNT(*) FROM D化石リスト WHERE 選択マーク2 = 1 AND 整理番号 <> '0003'"))
            Assert.Equal(0, Count("SELECT COUNT(*) FROM D化石リスト WHERE 選択マーク2 = 1 AND 整理番号 = '0003'"))
            Assert.True(form.chkMark2.Checked)
            form.SetMarks(2, False)
            ' Clearing also acts on the shown records; 0003 never had the mark, so none remain.
            Assert.Equal(0, Count("SELECT COUNT(*) FROM D化石リスト WHERE 選択マーク2 = 1"))
        End Using
    End Sub

    <Fact>
    Public Sub ASettingIsSavedAndShown()
        NewDatabase()
        Using form As New MainForm
            form.Show()
            ' The dialog edits the MControl row. OK accepts it, and SaveSettings then writes it to
            ' the database and refreshes the mark caption.
            Using dlg As New SettingsForm(form.SpecimenDataSet.MControl)
                dlg.Show()
                dlg.txtMark1Name.Text = "要再同定"
                dlg.nudThumbWidth.Value = 200
                dlg.cmbPicPathMode.SelectedIndex = 1
                dlg.cmdOK.PerformClick()
                Assert.Equal(DialogResult.OK, dlg.DialogResult)
            End Using
            form.SaveSettings()
            Assert.Equal("要再同定", form.lblMark1.Text)
        End Using
        ' These are read back after the form is gone; the combo's index 1 is stored as 画像パス指定方法 1.
        Assert.Equal("要再同定", TestDatabase.Scalar("SELECT Mark1名 FROM MControl"))
        Assert.Equal(200, Count("SELECT サム幅 FROM MControl"))
        Assert.Equal(1, Count("SELECT 画像パス指定方法 FROM MControl"))
    End Sub

    <Fact>
    Public Sub ANumberTypedIntoASettingsBoxIsTakenOnOK()
        NewDatabase()
        Using form As New MainForm
            form.Show()
            Using dlg As New SettingsForm(form.SpecimenDataSet.MControl), boxes As New MessageBoxes
                dlg.Show()
                ' Types into the up-down control's inner text box, as a user would.
                Dim typing As TextBox = dlg.nud分類Min.Controls.OfType(Of TextBox)().First()
                typing.Text = "95"
                Assert.Equal(95, dlg.nud分類Min.Value) ' takes the edit as leaving the box does
                ' This second edit is never read before OK, so OK itself must take the typed 2
                ' over the earlier 95.
                typing.Text = "2"
                dlg.cmdOK.PerformClick()
                Assert.Equal(DialogResult.OK, dlg.DialogResult)
            End Using
            Assert.Equal(2, form.Control.分類MinValue)
        End Using
    End Sub

    <Fact>
    Public Sub SettingsRefuseAMinimumAboveItsMaximum()
        NewDatabase()
        Using form As New MainForm
            form.Show()
            ' A fresh database's ranges are all in order, so RangeError gives an empty string. A
            ' 属(特殊) minimum of 1000 is above its maximum there.
            Assert.Equal("", SettingsForm.RangeError(form.Control))
            form.Control.属特殊MinValue = 1000
            Assert.Equal("属(特殊)の最小値が最大値より大きくなっています。", SettingsForm.RangeError(form.Control))
        End Using
    End Sub

    <Fact>
    Public Sub BackupThenRestoreBringsTheOldDataBack()
        NewDatabase()
        Database.Execute("INSERT INTO D化石リスト (整理番号) VALUES ('0001')")
        Dim backup As String = TempFile("backup.db")
        ' The backup holds 0001; the live file then holds only 0777, which the form shows on
        ' opening.
        DataTools.BackupDatabase(backup)
        Database.Execute("DELETE FROM D化石リスト")
        Database.Execute("INSERT INTO D化石リスト (整理番号) VALUES ('0777')")
        Using form As New MainForm
            form.Show()
            Assert.Equal("0777", form.txtNumber.Text)
            ' Restoring reloads the form onto the backup's data, and afterwards the file no longer
            ' has 0777.
            form.RestoreFrom(backup)
            Assert.Equal("0001", form.txtNumber.Text)
        End Using
        Assert.Equal(0, Count("SELECT COUNT(*) FROM D化石リスト WHERE 整理番号 = '0777'"))
    End Sub

    <Fact>
    Public Sub RestoreRefusesAFileThatIsNoBackup()
        NewDatabase()
        Database.Execute("INSERT INTO D化石リスト (整理番号) VALUES ('0001')")
        Dim notes As String = TempFile("notes.db")
        IO.File.WriteAllText(notes, "not a database")
        ' A text file and an absent file both raise InvalidDataException, and the live data keeps
        ' its one row.
        Assert.Throws(Of IO.InvalidDataException)(Sub() DataTools.RestoreDatabase(notes))
        Assert.Throws(Of IO.InvalidDataException)(Sub() DataTools.RestoreDatabase(TempFile("absent.db")))
        Assert.Equal(1, Count("SELECT COUNT(*) FROM D化石リスト"))
    End Sub

    <Fact>
    Public Sub OptimizeKeepsTheData()
        NewDatabase()
        ' Makes 200 rows with 1000-character notes, then deletes the upper half. Zero padding
        ' makes the text comparison with '0100' pick exactly rows 0101 to 0200.
        For i As Integer = 1 To 200
            Database.Execute("INSERT INTO D化石リスト (整理番号, 備考) VALUES (?, ?)", i.ToString("0000"), New String("x"c, 1000))
        Next
        Database.Execute("DELETE FROM D化石リスト WHERE 整理番号 > '0100'")
        Dim before As Long = New IO.FileInfo(Database.FilePath).Length
        DataTools.OptimizeDatabase()
        ' Optimizing shrinks the file, while the 100 rows and their full notes stay.
        Assert.True(New IO.FileInfo(Database.FilePath).Length < before)
        Assert.Equal(100, Count("SELECT COUNT(*) FROM D化石リスト"))
        Assert.Equal(1000, Count("SELECT LENGTH(備考) FROM D化石リスト WHERE 整理番号 = '0100'"))
    End Sub

    <Fact>
    Public Sub MigrationBringsTheOlderFilesRowsInAndKeepsThoseHere()
        NewDatabase()
        ' An older data file: fewer columns, no M自治体 table.
        Dim old As String = TempFile("old.db")
        Using cn As New SqliteConnection("Data Source=" & old), cmd As New SqliteCommand(
            "CREATE TABLE MControl (Ver REAL); CREATE TABLE D化石リスト (整理番号 TEXT PRIMARY KEY, 分類CD INT, 備考 TEXT);" &
            "CREATE TABLE M分類 (分類CD INT PRIMARY KEY, 分類名 TEXT);" &
            "INSERT INTO D化石リスト VALUES ('0001', 1, '旧'), ('0002', 1, '旧'); INSERT INTO M分類 VALUES (1, '三葉虫');", cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
        ' 0001 already exists here with the note 新, so migration must keep it.
        Database.Execute("INSERT INTO D化石リスト (整理番号, 備考) VALUES ('0001', '新')")
        Using form As New MainForm
            form.Show()
            ' Two rows come from the old file, yet the list holds two, not three, so 0001 is not
            ' duplicated; the classification is brought in too.
            Assert.Equal(2, form.MigrateFrom(old))
            Assert.Equal(2, form.BS_D化石リスト.Count)
            Assert.Equal(1, form.SpecimenDataSet.M分類.Count)
        End Using
        Assert.Equal("新", TestDatabase.Scalar("SELECT 備考 FROM D化石リスト WHERE 整理番号 = '0001'"))
        Assert.Equal("旧", TestDatabase.Scalar("SELECT 備考 FROM D化石リスト WHERE 整理番号 = '0002'"))
        ' 0002 is the old row, and the column the old file lacks reads 0.
        Assert.Equal(0, Count("SELECT 選択マーク1 FROM D化石リスト WHERE 整理番号 = '0002'"))
    End Sub

    <Fact>
    Public Sub MigrationRefusesAFileThatIsNoDataFile()
        NewDatabase()
        Dim notes As String = TempFile("notes.txt")
        IO.File.WriteAllText(notes, "not a database")
        ' A text file is refused, and no specimen is added.
        Assert.Throws(Of IO.InvalidDataException)(Sub() DataTools.MigrateOldData(notes))
        Assert.Equal(0, Count("SELECT COUNT(*) FROM D化石リスト"))
    End Sub

    <Fact>
    Public Sub ExitSavesTheShownRecordAndClosesTheProgramWindow()
        NewDatabase()
        Database.Execute("INSERT INTO D化石リスト (整理番号) VALUES ('0001')")
        ' The form is not in a Using, because exiting closes and disposes it.
        Dim form As New MainForm
        form.Show()
        form.txtSize.Text = "7cm"
        form.終了EToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
        ' Exiting saved the size typed on the shown record.
        Assert.Equal("7cm", Scalar("SELECT 大きさ FROM D化石リスト"))
    End Sub

    <Fact>
    Public Sub HelpOpensTheShippedPageInTheViewer()
        NewDatabase()
        Dim viewer As String = IO.Path.Combine(IO.Path.GetDirectoryName(Database.FilePath), "viewer.sh")
        Dim opened As String = viewer & ".out"
        ' A shell script that writes its first argument to a .out file; MONO_HELP_VIEWER makes the
        ' help menu open its page through it.
        IO.File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$1"" > '" & opened & "'" & vbLf)
        Process.Start("chmod", "+x '" & viewer & "'").WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        Using form As New MainForm
            form.Show()
            form.トピックの検索HToolStripMenuItem.PerformClick()
            ' The viewer runs as its own process, so the file is polled up to 50 times at 100 ms,
            ' five seconds in all.
            For i As Integer = 1 To 50
                If IO.File.Exists(opened) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Contains("Help.html", IO.File.ReadAllText(opened))
        End Using
    End Sub

End Class
