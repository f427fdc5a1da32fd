' Chooses one of 選択マーク1-3 and whether to set or clear it for all specimens MainForm shows.
Public Class MarkForm

    Public Sub New(ByVal control As SpecimenDataSet.MControlRow, ByVal count As Integer)
        InitializeComponent()
        radMark1.Text = control.Mark1名
        radMark2.Text = control.Mark2名
        radMark3.Text = control.Mark3名
        lblTarget.Text = "表示中の " & count & " 件の標本に適用します。"
    End Sub

    ' The chosen mark, 1 to 3.
    Friend ReadOnly Property MarkNumber() As Integer
        Get
            If radMark2.Checked Then Return 2
            If radMark3.Checked Then Return 3
            Return 1
        End Get
    End Property

    ' True to set the mark, False to clear it.
    Friend ReadOnly Property MarkValue() As Boolean
        Get
            Return radSet.Checked
        End Get
    End Property

End Class
