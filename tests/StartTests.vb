''' <summary>
''' Inserts 0002 before 0001 and checks that MainForm opens on 0001, showing the first mark's
''' caption as a fresh database gives it.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormOpensOnTheFirstSpecimen()
        NewDatabase()
        Database.Execute("INSERT INTO D化石リスト (整理番号, 分類CD) VALUES (?, 1), (?, 1)", "0002", "0001")
        Using form As New MainForm
            form.Show()
            Assert.Equal("0001", form.txtNumber.Text)
            Assert.Equal("マーク1", form.lblMark1.Text)
        End Using
    End Sub

End Class
