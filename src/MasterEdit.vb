' What the master registration forms share.
Module MasterEdit

    ' The typed row shown at the binding source's position, or Nothing.
    Public Function CurrentRow(ByVal bs As BindingSource) As Object
        If bs.Current Is Nothing Then Return Nothing
        Return CType(bs.Current, DataRowView).Row
    End Function

    ' Starts a new row in the grid (the grid's own new row is off: Mono commits it empty when the
    ' user only passes through it). It goes into the table at once: Mono's grid shows a second row
    ' when a row begun with AddNew is committed.
    Public Sub AddNewRow(ByVal bs As BindingSource)
        Dim table As DataTable = CType(bs.List, DataView).Table
        table.Rows.Add(table.NewRow())
        bs.MoveLast()
    End Sub

    ' Ends the edit and writes the changes; a value the database refuses (a missing or duplicate code) is
    ' reported and its row stays to be corrected or deleted. The master forms' tables neither enforce their
    ' constraints nor sort their grids (their rows come in code order): Mono's grid commits a row past
    ' DataError and fails when it moves.
    Public Function SaveMaster(ByVal owner As Form, ByVal bs As BindingSource, ByVal update As Action) As Boolean
        Try
            For Each grid As DataGridView In owner.Controls.OfType(Of DataGridView)()
                grid.EndEdit()
            Next
            bs.EndEdit()
            update()
            Return True
        Catch ex As Exception
            MessageBox.Show(owner, "保存できませんでした。" & vbCrLf & ex.Message, owner.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try
    End Function

    ' A value the grid's column refuses (a wrong type) is reported, not thrown.
    Public Sub ReportDataError(ByVal owner As Form, ByVal e As DataGridViewDataErrorEventArgs)
        MessageBox.Show(owner, e.Exception.Message, owner.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        e.ThrowException = False
    End Sub

End Module
