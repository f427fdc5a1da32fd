' 分類別時代別集計表: the number of specimens per 分類 (rows) and 時代区分 (columns) with the total of each row and
' column, from Q時代分類クロスデータ; printed as a table on as many pages as its rows need.
Public Class SummaryTableDocument
    Inherits System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' Holds one entry per distinct 分類CD, in code order, with NONE where the name is null; the
    ''' indices match the first dimension of Counts.
    ''' </summary>
    Public ReadOnly Classes As New List(Of String)                      '行: 分類名 (分類CD順)
    Public ReadOnly Eras As New List(Of String)                         '列: 時代名称 (時代区分CD順)
    ''' <summary>
    ''' Sized in the constructor once Classes and Eras are known; its cell (i, j) holds the count
    ''' for Classes(i) and Eras(j).
    ''' </summary>
    Public ReadOnly Counts(,) As Integer                                '標本数 (分類, 時代区分)

    Private Const NONE As String = "(未設定)"
    ''' <summary>
    ''' The index of the next 分類 row to print; it carries over from one OnPrintPage call to the
    ''' next.
    ''' </summary>
    Private nextRow As Integer

    Public Sub New(ByVal data As SpecimenDataSet.Q時代分類クロスデータDataTable)
        Me.DocumentName = "分類別時代別集計表"
        Dim classKeys As New List(Of String)
        Dim eraKeys As New List(Of String)
        ' Rows come sorted by code, and the first row seen for each code supplies its name; the
        ' keys are compared as strings.
        For Each r As DataRow In data.Select("", "分類CD")
            If Not classKeys.Contains(r("分類CD").ToString()) Then
                classKeys.Add(r("分類CD").ToString())
                Classes.Add(If(r.IsNull("分類名"), NONE, r("分類名").ToString()))
            End If
        Next
        For Each r As DataRow In data.Select("", "時代区分CD")
            If Not eraKeys.Contains(r("時代区分CD").ToString()) Then
                eraKeys.Add(r("時代区分CD").ToString())
                Eras.Add(If(r.IsNull("時代名称"), NONE, r("時代名称").ToString()))
            End If
        Next
        ReDim Counts(Classes.Count - 1, Eras.Count - 1)
        For Each r As DataRow In data.Rows
            ' A repeated (分類CD, 時代区分CD) pair adds to the same cell instead of replacing it.
            Counts(classKeys.IndexOf(r("分類CD").ToString()), eraKeys.IndexOf(r("時代区分CD").ToString())) += CInt(r("整理番号のｶｳﾝﾄ"))
        Next
    End Sub

    Public Function RowTotal(ByVal i As Integer) As Integer
        Dim sum As Integer = 0
        For j As Integer = 0 To Eras.Count - 1
            sum += Counts(i, j)
        Next
        Return sum
    End Function

    Public Function ColumnTotal(ByVal j As Integer) As Integer
        Dim sum As Integer = 0
        For i As Integer = 0 To Classes.Count - 1
            sum += Counts(i, j)
        Next
        Return sum
    End Function

    ''' <summary>
    ''' Adds up the row totals, which equals the sum of the column totals.
    ''' </summary>
    Public Function Total() As Integer
        Dim sum As Integer = 0
        For i As Integer = 0 To Classes.Count - 1
            sum += RowTotal(i)
        Next
        Return sum
    End Function

    Protected Overrides Sub OnBeginPrint(ByVal e As System.Drawing.Printing.PrintEventArgs)
        ' Going back to the first row lets a second Print or preview of the same document start
        ' from the top.
        nextRow = 0
        MyBase.OnBeginPrint(e)
    End Sub

    ' A page: the title and date, the heading row (時代区分 and 合計), the rows that fit and, on the last page,
    ' the row of totals. A count of 0 is left blank.
    Protected Overrides Sub OnPrintPage(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        MyBase.OnPrintPage(e)
        Dim g As Graphics = e.Graphics
        Dim b As Rectangle = e.MarginBounds
        Dim rowH As Single = 24
        ' Width 650 gives a name column of min(200, 195) = 195.
        Dim nameW As Single = Math.Min(200, b.Width * 0.3!)
        ' The rest of the width is split over the eras plus 合計: (650 − 195) / (4 + 1) = 91 for
        ' four eras.
        Dim colW As Single = (b.Width - nameW) / (Eras.Count + 1)
        Using titleFont As New Font(LabelDefForm.DEFAULT_FONT, 14, FontStyle.Bold), f As New Font(LabelDefForm.DEFAULT_FONT, 9),
                fmtL As New StringFormat With {.LineAlignment = StringAlignment.Center},
                fmtC As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center},
                fmtR As New StringFormat With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center}
            DrawText(g, "分類別時代別集計表", titleFont, New RectangleF(b.Left, b.Top, b.Width, 30), fmtL)
            DrawText(g, Date.Today.ToString("yyyy/MM/dd"), f, New RectangleF(b.Left, b.Top, b.Width, 30), fmtR)
            Dim y As Single = b.Top + 40

            ' The heading row.
            Cell(g, "分類 ＼ 時代区分", f, fmtC, b.Left, y, nameW, rowH * 2)
            ' j = Eras.Count is the extra 合計 column.
            For j As Integer = 0 To Eras.Count
                Cell(g, If(j < Eras.Count, Eras(j), "合計"), f, fmtC, b.Left + nameW + j * colW, y, colW, rowH * 2)
            Next
            y += rowH * 2

            ' The rows of this page; the row of totals needs room below them.
            While nextRow < Classes.Count AndAlso y + rowH * 2 <= b.Bottom
                Cell(g, Classes(nextRow), f, fmtL, b.Left, y, nameW, rowH)
                For j As Integer = 0 To Eras.Count
                    Dim n As Integer = If(j < Eras.Count, Counts(nextRow, j), RowTotal(nextRow))
                    Cell(g, If(n = 0, "", n.ToString()), f, fmtR, b.Left + nameW + j * colW, y, colW, rowH)
                Next
                y += rowH
                nextRow += 1
            End While
            ' While rows remain, the page ends here and the printing system calls OnPrintPage
            ' again for the next page.
            e.HasMorePages = nextRow < Classes.Count
            If e.HasMorePages Then Exit Sub

            Cell(g, "合計", f, fmtL, b.Left, y, nameW, rowH)
            For j As Integer = 0 To Eras.Count
                ' Unlike the body cells, totals print 0 instead of a blank.
                Cell(g, If(j < Eras.Count, ColumnTotal(j), Total()).ToString(), f, fmtR, b.Left + nameW + j * colW, y, colW, rowH)
            Next
        End Using
    End Sub

    Private Sub Cell(ByVal g As Graphics, ByVal text As String, ByVal f As Font, ByVal fmt As StringFormat, ByVal x As Single, ByVal y As Single, ByVal w As Single, ByVal h As Single)
        g.DrawRectangle(Pens.Black, x, y, w, h)
        ' The text sits 3 inside each side of the cell's border.
        DrawText(g, text, f, New RectangleF(x + 3, y, w - 6, h), fmt)
    End Sub

End Class
