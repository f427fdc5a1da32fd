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

    Private Sub grdMaster_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles grdMaster.DataError
        ReportDataError(Me, e)
    End Sub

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
    End Sub

End Class
