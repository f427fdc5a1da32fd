' MainForm's label definitions, specimen labels and the table by classification and era.
Partial Public Class MainForm

    Private Sub 標本ラベル定義LToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 標本ラベル定義LToolStripMenuItem.Click
        Using f As New LabelDefForm
            f.ShowDialog(Me)
        End Using
    End Sub

    ' The user chooses a label definition and the specimens, then sees their labels in a print preview.
    Private Sub ToolStripLabelPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabelPrint.Click, 標本ラベルLToolStripMenuItem.Click
        If Not SaveRecord() Then Exit Sub
        Using f As New LabelPrintForm(New String() {Control.Mark1名, Control.Mark2名, Control.Mark3名})
            If f.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Dim labels As List(Of String()) = SpecimenLabels(f.LabelDef, f.Mark)
            If labels.Count = 0 Then
                MessageBox.Show(Me, "印刷する標本がありません。", f.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Using doc As New LabelDocument(f.LabelDef, labels)
                ShowPrintPreview(Me, doc)
            End Using
        End Using
    End Sub

    ' The lines of the labels of the specimens shown (in their order), all of them (mark 0) or those with
    ' 選択マーク1-3; the values come from Q標本抽出 by the print items the definition chose.
    Friend Function SpecimenLabels(ByVal def As SpecimenDataSet.Mラベル定義Row, ByVal mark As Integer) As List(Of String())
        Dim items As New SpecimenDataSet.M印字項目DataTable
        Dim specimens As New SpecimenDataSet.Q標本抽出DataTable
        Using a As New SpecimenDataSetTableAdapters.M印字項目TableAdapter
            a.Fill(items)
        End Using
        Using a As New SpecimenDataSetTableAdapters.Q標本抽出TableAdapter
            a.Fill(specimens)
        End Using
        Dim byNumber As New Dictionary(Of String, DataRow)
        For Each r As DataRow In specimens.Rows
            byNumber(r("整理番号").ToString()) = r
        Next
        Dim labels As New List(Of String())
        For Each v As DataRowView In BS_D化石リスト.List
            Dim number As String = v("整理番号").ToString()
            If mark > 0 AndAlso Not (TypeOf v("選択マーク" & mark) Is Boolean AndAlso CBool(v("選択マーク" & mark))) Then Continue For
            If byNumber.ContainsKey(number) Then labels.Add(LineValues(def, byNumber(number), items))
        Next
        Return labels
    End Function

    Private Sub 分類別時代別集計表BToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 分類別時代別集計表BToolStripMenuItem.Click
        Using doc As SummaryTableDocument = NewSummaryTable()
            If doc.Classes.Count = 0 Then
                MessageBox.Show(Me, "集計する標本がありません。", doc.DocumentName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ShowPrintPreview(Me, doc)
        End Using
    End Sub

    ' The table of specimen counts by classification and era, from the database.
    Friend Function NewSummaryTable() As SummaryTableDocument
        Dim data As New SpecimenDataSet.Q時代分類クロスデータDataTable
        Using a As New SpecimenDataSetTableAdapters.Q時代分類クロスデータTableAdapter
            a.Fill(data)
        End Using
        Return New SummaryTableDocument(data)
    End Function

End Class
