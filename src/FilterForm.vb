' Narrows the specimens MainForm shows by 分類, 属, 種, 産地 and the selection marks.
Public Class FilterForm

    ''' <summary>
    ''' Views kept to narrow the 属 and 種 lists by RowFilter as the choices above them change; they
    ''' start filtered by a code of -1.
    ''' </summary>
    Private ReadOnly genera As DataView
    Private ReadOnly species As DataView
    ''' <summary>
    ''' Set by 解除 and never cleared here: once set, FilterText is empty whatever is chosen.
    ''' </summary>
    Private bCleared As Boolean

    Public Sub New(ByVal ds As SpecimenDataSet)
        InitializeComponent()
        genera = New DataView(ds.M属名, "分類CD=-1", "学名", DataViewRowState.CurrentRows)
        species = New DataView(ds.M種名, "種CD=-1", "学名", DataViewRowState.CurrentRows)
        Fill(cmbTaxon, New DataView(ds.M分類, "", "分類CD", DataViewRowState.CurrentRows), "表示名", "分類CD")
        Fill(cmbGenera, genera, "表示名", "属CD")
        Fill(cmbSpecies, species, "表示名", "種CD")
        Fill(cmbSource, New DataView(ds.M産地, "", "産地コード", DataViewRowState.CurrentRows), "産地名称", "産地コード")
        chkMark1.Text = ds.MControl(0).Mark1名
        chkMark2.Text = ds.MControl(0).Mark2名
        chkMark3.Text = ds.MControl(0).Mark3名
    End Sub

    Private Sub Fill(ByVal combo As ComboBox, ByVal view As DataView, ByVal display As String, ByVal value As String)
        combo.DisplayMember = display
        combo.ValueMember = value
        combo.DataSource = view
        ' Nothing starts chosen, so FilterText leaves this combo out until the user picks an item.
        combo.SelectedIndex = -1
    End Sub

    Private Sub cmbTaxon_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTaxon.SelectedIndexChanged
        genera.RowFilter = "分類CD=" & If(cmbTaxon.SelectedValue, -1).ToString
        ' A genus of the former 分類 must not stay chosen once the list holds other genera.
        cmbGenera.SelectedIndex = -1
    End Sub

    Private Sub cmbGenera_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGenera.SelectedIndexChanged
        ' Species need both codes: 分類 2 and 属 15 give 分類CD=2 AND 属CD=15; anything unchosen becomes
        ' -1.
        species.RowFilter = "分類CD=" & If(cmbTaxon.SelectedValue, -1).ToString & " AND 属CD=" & If(cmbGenera.SelectedValue, -1).ToString
        cmbSpecies.SelectedIndex = -1
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        bCleared = True
    End Sub

    ' The BindingSource filter for the choices made; empty when nothing is chosen or 解除 was pressed.
    Public ReadOnly Property FilterText() As String
        Get
            Dim parts As New List(Of String)
            If bCleared Then Return ""
            If cmbTaxon.SelectedIndex >= 0 Then parts.Add("分類CD=" & cmbTaxon.SelectedValue.ToString)
            If cmbGenera.SelectedIndex >= 0 Then parts.Add("属CD=" & cmbGenera.SelectedValue.ToString)
            If cmbSpecies.SelectedIndex >= 0 Then parts.Add("種CD=" & cmbSpecies.SelectedValue.ToString)
            ' 産地CD is text: it is quoted and an apostrophe doubled, so A'1 gives 産地CD='A''1'.
            If cmbSource.SelectedIndex >= 0 Then parts.Add("産地CD='" & cmbSource.SelectedValue.ToString.Replace("'", "''") & "'")
            If chkMark1.Checked Then parts.Add("選択マーク1=True")
            If chkMark2.Checked Then parts.Add("選択マーク2=True")
            If chkMark3.Checked Then parts.Add("選択マーク3=True")
            ' 分類 2 with mark 1 gives 分類CD=2 AND 選択マーク1=True; with nothing chosen the empty text
            ' leaves the list unfiltered.
            Return String.Join(" AND ", parts)
        End Get
    End Property

End Class
