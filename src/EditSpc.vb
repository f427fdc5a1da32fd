''' <summary>
''' Edits the species (M種名) of one 分類 and 属 in a grid. Loading fills the three tables, then
''' ShowGenera filters the genera by the chosen 分類 and calls ShowSpecies, which filters the species
''' by both codes and makes them a new row's defaults; the combos' change events run the same chain.
''' 種解説 travels through SpcComment: set before CommentSpc's modal dialog, read back into the row
''' after it. Saving goes through SaveMaster with the species adapter's Update.
''' </summary>
Public Class EditSpc

    ' The comment (種解説) of the species being edited; CommentSpc reads and writes it.
    Public SpcComment As String

    Private Sub EditSpc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.M分類TableAdapter.Fill(Me.SpecimenDataSet.M分類)
        ' Mono's combo loses its selection when a fill or a filter resets its list; it is set again.
        cmbTaxon.SelectedIndex = BS_M分類.Position
        Me.M属名TableAdapter.Fill(Me.SpecimenDataSet.M属名)
        Me.M種名TableAdapter.Fill(Me.SpecimenDataSet.M種名)
        grdSpecies.Columns("表示名").Visible = False
        grdSpecies.Columns("種解説").Visible = False
        ShowGenera()
    End Sub

    Private Sub cmbTaxon_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTaxon.SelectedIndexChanged
        ShowGenera()
    End Sub

    Private Sub cmbGenera_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGenera.SelectedIndexChanged
        ShowSpecies()
    End Sub

    Private Sub ShowGenera()
        ' With no 分類 chosen there is no code to filter by, so both filters stay as they were.
        If cmbTaxon.SelectedValue Is Nothing Then Exit Sub
        BS_M属名.Filter = "分類CD=" & cmbTaxon.SelectedValue.ToString
        cmbGenera.SelectedIndex = BS_M属名.Position
        ShowSpecies()
    End Sub

    ' Lists the species of the chosen 分類 and 属; a new row takes both codes.
    Private Sub ShowSpecies()
        ' No genus chosen gives -1, so the filter reads e.g. 分類CD=3 AND 属CD=-1 and a new row's 属CD
        ' defaults to -1.
        Dim genus As Object = If(cmbGenera.SelectedValue, -1)
        BS_M種名.Filter = "分類CD=" & cmbTaxon.SelectedValue.ToString & " AND 属CD=" & genus.ToString
        SpecimenDataSet.M種名.分類CDColumn.DefaultValue = cmbTaxon.SelectedValue
        SpecimenDataSet.M種名.属CDColumn.DefaultValue = genus
    End Sub

    Private Sub cmdComment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdComment.Click
        Dim row As SpecimenDataSet.M種名Row = CurrentRow(BS_M種名)
        If row Is Nothing Then Exit Sub
        SpcComment = If(row.Is種解説Null, "", row.種解説)
        ' The dialog blocks until closed; what it left in SpcComment then goes into the row, which
        ' reaches the database only when saved.
        CommentSpc.ShowDialog(Me)
        row.種解説 = SpcComment
    End Sub

    Private Sub grdSpecies_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles grdSpecies.DataError
        ReportDataError(Me, e)
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        AddNewRow(BS_M種名)
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        SaveMaster(Me, BS_M種名, Sub() M種名TableAdapter.Update(SpecimenDataSet.M種名))
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
