''' <summary>
''' Drives LabelDefForm against a fresh database, with each test seeding Mラベル定義 through OpenForm,
''' working the form's controls or calling SaveDef and DeleteDef, then checking the form or the
''' table. The tests cover a new definition read back with its fonts in a second form, copying,
''' deleting, refusing a blank or taken name, and the preview's labels per page.
''' </summary>
Public Class LabelDefTests

    ' LabelDefForm as MainForm opens it, on a new database with the definitions named (2列×3段, 40×30mm, 2 lines
    ' of 分類名).
    Private Function OpenForm(ByVal ParamArray names() As String) As LabelDefForm
        ' A new database for each form, so no test sees another test's definitions.
        NewDatabase()
        For Each name As String In names
            Database.Execute("INSERT INTO Mラベル定義 (ラベル名, ラベル列数, ラベル段数, ラベル行数, ラベル幅, ラベル高, 見出し幅, 項目ID1, 項目ID2) VALUES (?, 2, 3, 2, 40, 30, 10, 2, 2)", name)
        Next
        Dim form As New LabelDefForm
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub NewDefinitionIsSavedAndReadBackWithItsFonts()
        Dim font As New System.Drawing.Font("Noto Sans CJK JP", 12, System.Drawing.FontStyle.Bold)
        Using form As LabelDefForm = OpenForm("標準")
            form.cmdNewDef.PerformClick()
            form.txtDefName.Text = "化石ラベル"
            form.txtColNum.Text = "3"
            form.cmbLine1L.SelectedValue = 2S
            form.ShowFont(1, font)
            Assert.True(form.SaveDef())
        End Using
        ' A second form reads the definition back from the database, which shows that SaveDef
        ' wrote it.
        Using form As New LabelDefForm
            form.Show()
            form.cmbLabelDefList.SelectedIndex = form.BS_Mラベル定義.Find("ラベル名", "化石ラベル")
            Assert.Equal("化石ラベル", form.txtDefName.Text)
            Assert.Equal("3", form.txtColNum.Text)
            Assert.Equal("分類名", form.cmbLine1L.Text)
            Assert.Equal(-1, form.cmbLine2L.SelectedIndex)
            Assert.Equal(font.Name, form.lblFontL1.Text)
            Assert.Equal("12", form.lblFontSize1.Text)
            Assert.Equal(CInt(System.Drawing.FontStyle.Bold).ToString(), form.lblFontStyle1.Text)
            ' The second line's font was never set, and it reads back as this name.
            Assert.Equal("ＭＳ Ｐ明朝", form.lblFontL2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyIsSavedUnderANewName()
        Using form As LabelDefForm = OpenForm("標準")
            form.cmdCopy.PerformClick()
            Assert.Equal("標準のコピー", form.txtDefName.Text)
            Assert.True(form.SaveDef())
        End Using
        ' The copy keeps the original's 2 columns.
        Assert.Equal(2, CInt(Scalar("SELECT ラベル列数 FROM Mラベル定義 WHERE ラベル名 = ?", "標準のコピー")))
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM Mラベル定義"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheShownDefinition()
        Using form As LabelDefForm = OpenForm("A", "B")
            form.DeleteDef()
            ' Once A is deleted, the form moves on to show B.
            Assert.Equal("B", form.txtDefName.Text)
        End Using
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Mラベル定義 WHERE ラベル名 = ?", "A"))
    End Sub

    <Fact>
    Public Sub EmptyNameIsRefused()
        Using form As LabelDefForm = OpenForm()
            form.cmdNewDef.PerformClick()
            form.txtDefName.Text = " "
            Assert.False(form.SaveDef())
        End Using
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Mラベル定義"))
    End Sub

    <Fact>
    Public Sub NewDefinitionUnderATakenNameIsRefused()
        Using form As LabelDefForm = OpenForm("A")
            form.cmdNewDef.PerformClick()
            form.txtDefName.Text = "A"
            ' A taken name is not refused with False: the database's exception comes through, and
            ' the edit is then cancelled.
            Assert.Throws(Of SqliteException)(Function() form.SaveDef())
            form.cmdCancel.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub PreviewLaysOutColumnsTimesRowsLabelsOnAPage()
        Using form As LabelDefForm = OpenForm("A")
            form.txtColNum.Text = "3"
            form.txtRowNum.Text = "4"
            Using doc As LabelDocument = form.PreviewDocument()
                doc.PrintController = New System.Drawing.Printing.PreviewPrintController
                doc.Print()
                ' 3 columns × 4 rows gives 12 labels drawn on the page, with the preview
                ' controller standing in for a printer.
                Assert.Equal(12, doc.LabelsDrawn)
            End Using
            form.cmdCancel.PerformClick()
        End Using
    End Sub

End Class
