' The master registrations, as MainForm opens them.
Public Class MasterTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test starts on a new database with one 分類
    ''' (CD 1, 三葉虫) and its own shown MainForm.
    ''' </summary>
    Private ReadOnly form As MainForm
    ''' <summary>
    ''' Typed as Object, so Forms.EditGen and the like are reached by late binding and return the
    ''' default instances that MainForm opens.
    ''' </summary>
    Private ReadOnly Forms As Object = Global.SpecimenManager.My.MyProject.Forms

    Public Sub New()
        NewDatabase()
        Database.Execute("INSERT INTO M分類 (分類CD, 分類名) VALUES (1, '三葉虫')")
        form = New MainForm
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Runs work once, 100 ms later, on a WinForms timer; the call right after this opens a modal
    ''' dialog, whose message loop fires the tick, so work runs while that dialog is open.
    ''' </summary>
    Private Sub Dialog(ByVal work As Action)
        Dim timer As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   work()
                               End Sub
    End Sub

    <Fact>
    Public Sub AGenusCommentIsSavedAndTheGenusShownInMainForm()
        Database.Execute("INSERT INTO M属名 (分類CD, 属CD, 学名) VALUES (1, 7, 'Olenellus')")
        ' Nested: the inner work is scheduled before cmdComment opens CommentGen, so it fills in
        ' and confirms that dialog.
        Dialog(Sub()
                   Dim EditGen As EditGen = Forms.EditGen
                   Dialog(Sub()
                              Dim CommentGen As CommentGen = Forms.CommentGen
                              CommentGen.txtComment.Text = "カンブリア紀"
                              CommentGen.cmdOK.PerformClick()
                          End Sub)
                   ' Selecting row 0 makes the comment go to Olenellus.
                   EditGen.grdGenera.CurrentCell = EditGen.grdGenera.Rows(0).Cells("学名")
                   EditGen.cmdComment.PerformClick()
                   EditGen.cmdSave.PerformClick()
                   EditGen.cmdClose.PerformClick()
               End Sub)
        form.ToolStripEditGen.PerformClick()
        ' One string checks the code, the name and the comment that was saved.
        Assert.Equal("1|Olenellus|カンブリア紀", Scalar("SELECT 分類CD || '|' || 学名 || '|' || 属解説 FROM M属名"))
        ' After the dialog closes, MainForm's own M属名 table holds the single genus.
        Assert.Equal(1, form.SpecimenDataSet.M属名.Count)
    End Sub

    <Fact>
    Public Sub TheCommentDialogKeepsItsText()
        ' No dialog loop is needed here: CommentSpc reads EditSpc.SpcComment when shown and writes
        ' it back on OK.
        Dim EditSpc As EditSpc = Forms.EditSpc, CommentSpc As CommentSpc = Forms.CommentSpc
        EditSpc.SpcComment = "old"
        CommentSpc.Show()
        Assert.Equal("old", CommentSpc.txtComment.Text)
        CommentSpc.txtComment.Text = "new"
        CommentSpc.cmdOK.PerformClick()
        Assert.Equal("new", EditSpc.SpcComment)
    End Sub

    <Fact>
    Public Sub ASpeciesIsAddedUnderTheChosenGenus()
        Database.Execute("INSERT INTO M分類 (分類CD, 分類名) VALUES (2, '腕足類')")
        Database.Execute("INSERT INTO M属名 (分類CD, 属CD, 学名) VALUES (1, 7, 'Olenellus'), (1, 8, 'Paedeumias')")
        Dialog(Sub()
                   Dim EditSpc As EditSpc = Forms.EditSpc
                   ' The new row's 分類CD and 属CD come from the chosen genus, here the first one (1,
                   ' 7); the test fills only 種CD and 学名.
                   EditSpc.cmdAdd.PerformClick()
                   Dim row As DataRowView = CType(EditSpc.BS_M種名.Current, DataRowView)
                   row("種CD") = 3
                   row("学名") = "thompsoni"
                   EditSpc.cmdSave.PerformClick()
                   EditSpc.cmdClose.PerformClick()
               End Sub)
        form.ToolStripEditSpc.PerformClick()
        Assert.Equal("1|7|3", Scalar("SELECT 分類CD || '|' || 属CD || '|' || 種CD FROM M種名"))
    End Sub

    ''' <summary>
    ''' Scheduled work finds the single open EditMaster dialog, applies work, saves and closes;
    ''' clicking item opens the dialog modally.
    ''' </summary>
    Private Sub EditMaster(ByVal item As ToolStripItem, ByVal work As Action(Of EditMaster))
        Dialog(Sub()
                   Dim dlg As EditMaster = Application.OpenForms.OfType(Of EditMaster)().Single()
                   work(dlg)
                   dlg.cmdSave.PerformClick()
                   dlg.cmdClose.PerformClick()
               End Sub)
        item.PerformClick()
    End Sub

    ''' <summary>
    ''' Values go in name/value pairs: "分類CD", 2, "分類名", "腕足類" sets two cells of the new row.
    ''' </summary>
    Private Sub AddRow(ByVal dlg As EditMaster, ByVal ParamArray values() As Object)
        dlg.cmdAdd.PerformClick()
        Dim row As DataRowView = CType(dlg.BS_Master.Current, DataRowView)
        For i As Integer = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
    End Sub

    <Fact>
    Public Sub ClassificationsAreAddedChangedAndDeleted()
        EditMaster(form.分類登録ToolStripMenuItem, Sub(dlg) AddRow(dlg, "分類CD", 2, "分類名", "腕足類"))
        ' The seeded 三葉虫 plus the new 腕足類 make two entries.
        Assert.Equal(2, form.cmbTaxon.Items.Count)
        EditMaster(form.分類登録ToolStripMenuItem, Sub(dlg) dlg.BS_Master.Item(0)("分類名") = "三葉虫類")
        Assert.Equal("三葉虫類", Scalar("SELECT 分類名 FROM M分類 WHERE 分類CD = 1"))
        ' Removing index 1 (腕足類) leaves one row.
        EditMaster(form.分類登録ToolStripMenuItem, Sub(dlg) dlg.BS_Master.RemoveAt(1))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM M分類"))
    End Sub

    <Fact>
    Public Sub ErasPrefecturesMunicipalitiesAndLocalitiesAreAdded()
        EditMaster(form.時代区分登録ToolStripMenuItem, Sub(dlg) AddRow(dlg, "時代区分CD", 5, "時代名称", "白亜紀"))
        EditMaster(form.都道府県国登録PToolStripMenuItem, Sub(dlg) AddRow(dlg, "所在地CD", 1, "所在地名", "北海道"))
        EditMaster(form.自治体ToolStripMenuItem, Sub(dlg) AddRow(dlg, "自治体CD", "01222", "自治体名", "三笠市"))
        EditMaster(form.ToolStripEditSource, Sub(dlg)
                                                 ' The 時代区分 column is a combo box, so an era can be
                                                 ' picked by name.
                                                 Assert.IsType(Of DataGridViewComboBoxColumn)(dlg.grdMaster.Columns("時代区分"))
                                                 AddRow(dlg, "産地コード", "S1", "産地名称", "幾春別川", "所在地", 1, "時代区分", 5)
                                             End Sub)
        ' One query ties together all four tables and the locality's references to place 1 and era
        ' 5.
        Assert.Equal("白亜紀|北海道|三笠市|幾春別川", Scalar("SELECT (SELECT 時代名称 FROM M時代区分) || '|' || (SELECT 所在地名 FROM M所在地) || '|' || (SELECT 自治体名 FROM M自治体) || '|' || (SELECT 産地名称 FROM M産地 WHERE 所在地 = 1 AND 時代区分 = 5)"))
        Assert.Equal(1, form.cmbSource.Items.Count)
    End Sub

    <Fact>
    Public Sub ADuplicateKeyIsReportedNotThrown()
        ' Changing row 1's code to 2 then collides with this row when saved.
        Database.Execute("INSERT INTO M分類 (分類CD, 分類名) VALUES (2, '腕足類')")
        Using boxes As New MessageBoxes
            EditMaster(form.分類登録ToolStripMenuItem, Sub(dlg)
                                                        Dim view As DataRowView = CType(dlg.BS_Master.Current, DataRowView)
                                                        view.BeginEdit()
                                                        view("分類CD") = 2
                                                    End Sub)
            ' MessageBoxes collects the texts of the message boxes instead of showing them.
            Assert.Contains(boxes.Texts, Function(t) t.Contains("保存できませんでした"))
        End Using
        ' Both stored rows are unchanged after the refused save.
        Assert.Equal("1|2", Scalar("SELECT group_concat(分類CD, '|') FROM M分類"))
    End Sub

    <Fact>
    Public Sub CodelessNewRowsAreReportedAndKeptNotThrown()
        Dim kept, shown As Integer
        Using boxes As New MessageBoxes
            EditMaster(form.分類登録ToolStripMenuItem, Sub(dlg)
                                                        AddRow(dlg, "分類名", "腕足類")
                                                        AddRow(dlg, "分類名", "サンゴ類")
                                                        dlg.cmdSave.PerformClick()
                                                        ' Both saves fail on the missing codes; the seeded
                                                        ' row plus the two new ones make 3 in the list and 3
                                                        ' in the grid, with no extra row.
                                                        kept = dlg.BS_Master.Count
                                                        shown = dlg.grdMaster.Rows.Count
                                                    End Sub)
            ' The message names 分類CD, the column that is missing.
            Assert.Contains(boxes.Texts, Function(t) t.Contains("分類CD"))
        End Using
        Assert.Equal(3, kept)
        Assert.Equal(3, shown)
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM M分類"))
    End Sub

    <Fact>
    Public Sub ALocalitysPlaceAndEraAreChosenByName()
        Database.Execute("INSERT INTO M所在地 (所在地CD, 所在地名) VALUES (1, '北海道')")
        Database.Execute("INSERT INTO M時代区分 (時代区分CD, 時代名称) VALUES (5, '白亜紀')")
        Database.Execute("INSERT INTO M産地 (産地コード) VALUES ('S1')")
        Dim shown As Object = Nothing
        Using boxes As New MessageBoxes
            EditMaster(form.ToolStripEditSource, Sub(dlg)
                                                     ' Picks the first item of each combo column through
                                                     ' its editing control, as a user would.
                                                     For Each column As String In {"所在地", "時代区分"}
                                                         dlg.grdMaster.CurrentCell = dlg.grdMaster.Rows(0).Cells(column)
                                                         dlg.grdMaster.BeginEdit(True)
                                                         CType(dlg.grdMaster.EditingControl, ComboBox).SelectedIndex = 0
                                                         dlg.grdMaster.EndEdit()
                                                     Next
                                                     ' The cell shows the era's name, while M産地 stores
                                                     ' its code 5.
                                                     shown = dlg.grdMaster.Rows(0).Cells("時代区分").FormattedValue
                                                 End Sub)
            ' No message box appears, so neither the choices nor the save raised an error.
            Assert.Empty(boxes.Texts)
        End Using
        Assert.Equal("白亜紀", shown)
        Assert.Equal("1|5", Scalar("SELECT 所在地 || '|' || 時代区分 FROM M産地"))
    End Sub

End Class
