' Asks which label definition to print specimen labels with, and for which of the specimens MainForm shows.
Public Class LabelPrintForm

    Public Sub New(ByVal markNames() As String)
        InitializeComponent()
        cmbMark.Items.AddRange(markNames)
        cmbMark.SelectedIndex = 0
    End Sub

    ' The definition chosen.
    Public ReadOnly Property LabelDef() As SpecimenDataSet.Mラベル定義Row
        Get
            Return CurrentRow(BS_Mラベル定義)
        End Get
    End Property

    ' 0: every specimen shown; 1-3: only those with that 選択マーク.
    Public ReadOnly Property Mark() As Integer
        Get
            Return If(radMark.Checked, cmbMark.SelectedIndex + 1, 0)
        End Get
    End Property

    Private Sub LabelPrintForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Mラベル定義TableAdapter.Fill(Me.SpecimenDataSet.Mラベル定義)
        cmbLabelDef.DataSource = BS_Mラベル定義
        cmdOK.Enabled = BS_Mラベル定義.Count > 0
    End Sub

    Private Sub radMark_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radMark.CheckedChanged
        cmbMark.Enabled = radMark.Checked
    End Sub

End Class
