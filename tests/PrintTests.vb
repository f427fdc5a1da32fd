''' <summary>
''' Checks the data MainForm hands to printing, read straight from its methods with nothing printed:
''' label rows for the specimens carrying a chosen selection mark, and a table counting specimens by
''' classification against era. Each test starts with NewDatabase and fills its rows by hand, so
''' every expected value follows from those inserts alone.
''' </summary>
Public Class PrintTests

    <Fact>
    Public Sub LabelsOfTheMarkedSpecimensCarryTheirValues()
        NewDatabase()
        Database.Execute("INSERT INTO M分類 (分類CD, 分類名) VALUES (1, ?), (2, ?)", "三葉虫", "アンモナイト")
        Database.Execute("INSERT INTO D化石リスト (整理番号, 分類CD, 採取日, 大きさ, 選択マーク1) VALUES ('0001', 1, ?, '5cm', 1), ('0002', 2, NULL, '8cm', 0), ('0003', 2, NULL, '3cm', 1)", New Date(2020, 5, 3))
        Database.Execute("INSERT INTO Mラベル定義 (ラベル名, ラベル行数, 項目ID1, 項目ID2, 項目ID3, 項目ID4) VALUES (?, 4, 1, 2, 18, 11)", "標準")
        Using form As New MainForm, dlg As New LabelPrintForm(New String() {"マーク1", "マーク2", "マーク3"})
            form.Show()
            dlg.Show()
            dlg.radMark.Checked = True
            ' Only 0001 and 0003 have 選択マーク1 set, so 0002 gets no label and two labels come back.
            Dim labels As List(Of String()) = form.SpecimenLabels(dlg.LabelDef, dlg.Mark)
            Assert.Equal(2, labels.Count)
            Assert.Equal({"0001", "三葉虫", "5cm", "2020/05/03"}, labels(0).Take(4))
            ' A null 採取日 gives an empty string in its place.
            Assert.Equal({"0003", "アンモナイト", "3cm", ""}, labels(1).Take(4))
            Assert.Empty(form.SpecimenLabels(dlg.LabelDef, 2))
        End Using
    End Sub

    <Fact>
    Public Sub TableCountsSpecimensByClassificationAndEra()
        NewDatabase()
        Database.Execute("INSERT INTO M分類 (分類CD, 分類名) VALUES (1, ?), (2, ?)", "三葉虫", "アンモナイト")
        Database.Execute("INSERT INTO M時代区分 (時代区分CD, 時代名称) VALUES (1, ?), (2, ?)", "カンブリア紀", "ジュラ紀")
        Database.Execute("INSERT INTO M産地 (産地コード, 時代区分) VALUES ('A', 1), ('B', 2)")
        Database.Execute("INSERT INTO D化石リスト (整理番号, 分類CD, 産地CD) VALUES ('1', 1, 'A'), ('2', 1, 'A'), ('3', 1, 'B'), ('4', 2, 'B'), ('5', 2, 'B'), ('6', 2, 'B')")
        Using form As New MainForm, table As SummaryTableDocument = form.NewSummaryTable()
            Assert.Equal({"三葉虫", "アンモナイト"}, table.Classes)
            Assert.Equal({"カンブリア紀", "ジュラ紀"}, table.Eras)
            ' Era reaches a specimen through 産地CD and M産地.時代区分, and the 2-D counts flatten row by
            ' row: 三葉虫 has 2 at site A and 1 at B, アンモナイト has 0 and 3.
            Assert.Equal({2, 1, 0, 3}, table.Counts.Cast(Of Integer)())
            Assert.Equal({3, 3}, {table.RowTotal(0), table.RowTotal(1)})
            Assert.Equal({2, 4}, {table.ColumnTotal(0), table.ColumnTotal(1)})
            Assert.Equal(6, table.Total())
        End Using
    End Sub

End Class
