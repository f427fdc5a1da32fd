Public Class EditGen

    ' The comment (属解説) of the genus being edited; CommentGen reads and writes it.
    Public GenComment As String

    Private Sub EditGen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.M分類TableAdapter.Fill(Me.SpecimenDataSet.M分類)
        ' Mono's combo loses its selection when the fill resets its list; it is set again.
        cmbTaxon.SelectedIndex = BS_M分類.Position
        Me.M属名TableAdapter.Fill(Me.SpecimenDataSet.M属名)
        grdGenera.Columns("表示名").Visible = False
        grdGenera.Columns("属解説").Visible = False
        ShowGenera()
    End Sub

    Private Sub cmbTaxon_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTaxon.SelectedIndexChanged
        ShowGenera()
    End Sub

    ' Lists the genera of the chosen 分類; a new row takes that 分類CD.
    Private Sub ShowGenera()
        If cmbTaxon.SelectedValue Is Nothing Then Exit Sub
        BS_M属名.Filter = "分類CD=" & cmbTaxon.SelectedValue.ToString
        SpecimenDataSet.M属名.分類CDColumn.DefaultValue = cmbTaxon.SelectedValue
    End Sub

    Private Sub cmdComment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdComment.Click
        Dim row As SpecimenDataSet.M属名Row = CurrentRow(BS_M属名)
        If row Is Nothing Then Exit Sub
        GenComment = If(row.Is属解説Null, "", row.属解説)
        CommentGen.ShowDialog(Me)
        row.属解説 = GenComment
    End Sub

    Private Sub grdGenera_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles grdGenera.DataError
        ReportDataError(Me, e)
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        AddNewRow(BS_M属名)
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        SaveMaster(Me, BS_M属名, Sub() M属名TableAdapter.Update(SpecimenDataSet.M属名))
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
