' MainForm's record screen: browse, edit and save, undo, add with a new number, delete, pictures, filter.
Public Class RecordTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh form for each test, shown in the constructor and closed in Dispose, so every test
    ''' starts on 0001 of the seeded data.
    ''' </summary>
    Private ReadOnly form As MainForm

    Public Sub New()
        NewDatabase()
        Database.Execute("INSERT INTO M分類 (分類CD, 分類名) VALUES (1, '三葉虫'), (2, 'アンモナイト')")
        Database.Execute("INSERT INTO M属名 (分類CD, 属CD, 学名) VALUES (1, 10, 'Paradoxides'), (2, 20, 'Nipponites')")
        Database.Execute("INSERT INTO M種名 (分類CD, 属CD, 種CD, 学名, 和名, 命名者) VALUES (2, 20, 5, 'mirabilis', 'ニッポニテス', 'Yabe')")
        Database.Execute("INSERT INTO M産地 (産地コード, 産地名称) VALUES ('S1', '三笠')")
        ' Three specimens, and only 0001 has a 採取日. It is stored as text, and the form shows it as
        ' 2020/05/01.
        Database.Execute("INSERT INTO D化石リスト (整理番号, 分類CD, 属CD, 採取日) VALUES ('0001', 1, 10, '2020-05-01 00:00:00'), ('0002', 2, 20, NULL), ('0003', 1, 10, NULL)")
        form = New MainForm
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub MovingShowsEachRecordWithItsListsAndDate()
        Assert.Equal("2020/05/01", form.txtCollDate.Text)
        form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("0002", form.txtNumber.Text)
        ' 分類CD compares as an Integer, but the genus list holds Short values. Boxed values of
        ' different types are not equal, hence the CShort.
        Assert.Equal(2, form.cmbTaxon.SelectedValue)
        Assert.Equal(CShort(20), form.cmbGenera.SelectedValue)
        ' The genus list holds only the genera of the shown classification, one under 2.
        Assert.Equal(1, form.cmbGenera.Items.Count)
        Assert.Equal("", form.txtCollDate.Text)
        form.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("0003", form.txtNumber.Text)
        form.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal("0001", form.txtNumber.Text)
    End Sub

    <Fact>
    Public Sub EditsAreSavedOnMoveAndSpeciesDetailsShow()
        form.BindingNavigatorMoveNextItem.PerformClick()
        form.cmbSpecies.SelectedValue = CShort(5)
        ' Picking a species fills the detail label with its 学名 and 命名者, joined by a space.
        Assert.Equal("mirabilis Yabe", form.lblSpcInfo3.Text)
        form.cmbSource.SelectedValue = "S1"
        ' The date is typed without zero padding, and the saved value reads 2021-03-04.
        form.txtCollDate.Text = "2021/3/4"
        form.txtSize.Text = "12cm"
        ' Moving on is what saves the edits; the query joins the four saved fields with bars.
        form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("5|S1|12cm|2021-03-04", Scalar("SELECT 種CD || '|' || 産地CD || '|' || 大きさ || '|' || substr(採取日, 1, 10) FROM D化石リスト WHERE 整理番号 = '0002'"))
    End Sub

    <Fact>
    Public Sub ADateThatIsNoDateIsRefusedAndEmptyTextClearsIt()
        ' Month 13 is refused. An empty text is accepted and sets 0001's 採取日 to null.
        Assert.False(form.SetCollDate("2020/13/45"))
        Assert.True(form.SetCollDate(""))
        Assert.True(form.CurrentRecord().Is採取日Null)
    End Sub

    <Fact>
    Public Sub UndoDropsTheUnsavedEdit()
        ' Focus moves to the button before each click, as a user's would, and the loop checks that
        ' undo works a second time too.
        For Each typed As String In {"98cm", "99cm"}
            form.txtSize.Focus()
            form.txtSize.Text = typed
            form.btnUndo.Focus()
            form.btnUndo.PerformClick()
            Assert.Equal("", form.txtSize.Text)
        Next
        form.cmbTaxon.SelectedValue = 2
        form.btnUndo.PerformClick()
        ' Undo restores both the record's field and the combo that shows it.
        Assert.Equal(1, form.CurrentRecord().分類CD)
        Assert.Equal(1, form.cmbTaxon.SelectedValue)
        form.BindingNavigatorMoveNextItem.PerformClick()
        ' Moving on saves any edit still pending. COUNT skips nulls, so 0 means no typed size
        ' reached the database.
        Assert.Equal(0L, Scalar("SELECT COUNT(大きさ) FROM D化石リスト"))
    End Sub

    <Fact>
    Public Sub ANewSpecimenGetsTheNextNumberAndIsSaved()
        form.BindingNavigatorAddNewItem.PerformClick()
        form.cmdNewNumber.PerformClick()
        ' The highest number is 0003, so the next is 0004, padded to four digits.
        Assert.Equal("0004", form.txtNumber.Text)
        Assert.True(form.SaveRecord())
        Assert.Equal(4L, Scalar("SELECT COUNT(*) FROM D化石リスト"))
    End Sub

    <Fact>
    Public Sub NumbersByClassificationNeedCodesInRange()
        ' Setting 1 builds numbers from 0001's codes: 分類CD 1, 属CD 10 and 種CD 1. Genus 10 appears
        ' as 010 and 950 as 950; genus 1000 or a null species code gives Nothing.
        form.Control.標本番号取得方法 = 1
        Dim message As String = ""
        form.CurrentRecord().種CD = 1
        Assert.Equal("01010001001", form.NewNumber(message))
        form.CurrentRecord().属CD = 950
        Assert.Equal("01950001001", form.NewNumber(message))
        form.CurrentRecord().属CD = 1000
        Assert.Null(form.NewNumber(message))
        form.CurrentRecord().Set種CDNull()
        Assert.Null(form.NewNumber(message))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSpecimenFromTheDatabase()
        form.DeleteRecord()
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM D化石リスト WHERE 整理番号 = '0001'"))
        Assert.Equal("0002", form.txtNumber.Text)
    End Sub

    <Fact>
    Public Sub APictureIsStoredRelativeToThePictureFolderAndShown()
        Dim folder As String = IO.Path.GetDirectoryName(Database.FilePath)
        Dim file As String = IO.Path.Combine(folder, "a.png")
        Using bmp As New Drawing.Bitmap(4, 3)
            bmp.Save(file)
        End Using
        ' With setting 1 and the picture folder equal to the file's folder, only the file name is
        ' stored. Width 4 shows that the bitmap itself was loaded.
        form.Control.画像パス指定方法 = 1
        form.Control.画像パス = folder
        form.radPicture2.Checked = True
        form.SetPicture(file)
        Assert.Equal("a.png", form.CurrentRecord().写真パス2)
        Assert.Equal(4, form.picSpecies.Image.Width)
        ' Slot 1 has no picture, so switching to it clears the box.
        form.radPicture1.Checked = True
        Assert.Null(form.picSpecies.Image)
    End Sub

    <Fact>
    Public Sub TheFilterNarrowsTheSpecimensFromTheLastOneAndClears()
        ' Starting on 0003, which the filter leaves out, makes the screen move to the one
        ' remaining record, 0002.
        form.BindingNavigatorMoveLastItem.PerformClick()
        Using dlg As New FilterForm(form.SpecimenDataSet)
            dlg.cmbTaxon.SelectedValue = 2
            form.ShowFiltered(dlg.FilterText)
        End Using
        Assert.Equal(1, form.BS_D化石リスト.Count)
        Assert.Equal("0002", form.txtNumber.Text)
        ' Saving works on the filtered list, and clearing the filter brings all three records
        ' back.
        Assert.True(form.SaveRecord())
        Using dlg As New FilterForm(form.SpecimenDataSet)
            dlg.cmdClear.PerformClick()
            form.ShowFiltered(dlg.FilterText)
        End Using
        Assert.Equal(3, form.BS_D化石リスト.Count)
    End Sub

    <Fact>
    Public Sub ClearingTheMarkTheListIsNarrowedByEmptiesTheScreen()
        form.SetMarks(1, True)
        form.ShowFiltered("選択マーク1=True")
        ' Clearing mark 1 takes every record out of the filter. Then nothing is current and the
        ' screen is blank, yet saving still returns True.
        form.SetMarks(1, False)
        Assert.Null(form.CurrentRecord())
        Assert.Equal("", form.txtNumber.Text)
        Assert.False(form.chkMark1.Checked)
        Assert.True(form.SaveRecord())
    End Sub

    <Fact>
    Public Sub QuittingWithABadDateTellsItOnceAndYesClosesWithoutSaving()
        Using boxes As New MessageBoxes
            ' abc is no date. Quitting shows the message once and still closes, and 0001 keeps its
            ' stored date, so the bad edit was not saved.
            form.txtCollDate.Text = "abc"
            form.終了EToolStripMenuItem.PerformClick()
            Assert.True(form.IsDisposed)
            Assert.Equal(1, boxes.Texts.Where(Function(t) t.Contains("採集日が日付ではありません")).Count)
        End Using
        Assert.Equal("2020-05-01", Scalar("SELECT substr(採取日, 1, 10) FROM D化石リスト WHERE 整理番号 = '0001'"))
    End Sub

End Class
