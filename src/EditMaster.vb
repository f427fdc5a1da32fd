' The registration form of a master table that needs no more than its rows in a grid
' (分類, 時代区分, 都道府県・国, 自治体, 産地).
Public Class EditMaster

    Private ReadOnly table As DataTable
    Private ReadOnly update As Action

    Public Sub New(ByVal title As String, ByVal table As DataTable, ByVal update As Action)
        InitializeComponent()
        Me.Text = title
        Me.table = table
        Me.update = update
        table.DataSet.EnforceConstraints = False
        BS_Master.DataSource = table
    End Sub

    ' Shows a column as a choice from another table (産地's 所在地 and 時代区分).
    Public Sub AddLookup(ByVal column As String, ByVal source As DataTable, ByVal displayMember As String, ByVal valueMember As String)
        grdMaster.AutoGenerateColumns = False
        For Each c As DataColumn In table.Columns
            Dim existing As DataGridViewColumn = grdMaster.Columns(c.ColumnName)
            If c.ColumnName = column Then
                Dim lookup As New DataGridViewComboBoxColumn With {.DataPropertyName = column, .HeaderText = column, .Name = column,
                    .DataSource = source, .DisplayMember = displayMember, .ValueMember = valueMember}
                If existing Is Nothing Then
                    grdMaster.Columns.Add(lookup)
                Else
                    grdMaster.Columns.Insert(existing.Index, lookup)
                    grdMaster.Columns.Remove(existing)
                End If
            ElseIf existing Is Nothing Then
                grdMaster.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = c.ColumnName, .HeaderText = c.ColumnName, .Name = c.ColumnName})
            End If
        Next
    End Sub

    ' The display names the query makes are not edited.
    Private Sub EditMaster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        For Each col As DataGridViewColumn In grdMaster.Columns
            If table.Columns(col.DataPropertyName).ReadOnly Then col.Visible = False
        Next
    End Sub

    ' Mono's combo cell maps neither a stored code to its name nor the chosen name to its code: the
    ' lookup's table does. The chosen name fails as the code and comes here; its code is stored.
    Private Sub grdMaster_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles grdMaster.DataError
        Dim code As Object = Lookup(e.ColumnIndex, grdMaster(e.ColumnIndex, e.RowIndex).EditedFormattedValue, True)
        If code Is Nothing Then
            ReportDataError(Me, e)
        Else
            e.ThrowException = False
            grdMaster.CancelEdit()
            grdMaster(e.ColumnIndex, e.RowIndex).Value = code
        End If
    End Sub

    Private Sub grdMaster_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles grdMaster.CellFormatting
        Dim name As Object = Lookup(e.ColumnIndex, e.Value, False)
        If name IsNot Nothing Then e.Value = name
    End Sub

    ' The code for a lookup column's name, or the name for its code; Nothing if none.
    Private Function Lookup(ByVal column As Integer, ByVal value As Object, ByVal byName As Boolean) As Object
        Dim combo As DataGridViewComboBoxColumn = TryCast(grdMaster.Columns(column), DataGridViewComboBoxColumn)
        If combo Is Nothing Then Return Nothing
        Dim key As String = If(byName, combo.DisplayMember, combo.ValueMember)
        Dim row As DataRow = CType(combo.DataSource, DataTable).Select().FirstOrDefault(Function(r) r(key).Equals(value))
        Return If(row Is Nothing, Nothing, row(If(byName, combo.ValueMember, combo.DisplayMember)))
    End Function

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        AddNewRow(BS_Master)
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        SaveMaster(Me, BS_Master, update)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ' Edits not saved are dropped.
    Private Sub EditMaster_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        BS_Master.CancelEdit()
        table.RejectChanges()
        table.DataSet.EnforceConstraints = True
    End Sub

End Class
