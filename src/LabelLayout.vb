' The layout of specimen labels on a page by a label definition (Mラベル定義): LabelDefForm's preview and the
' label printing both draw through it. Lengths of the definition are millimetres, drawn in printer units
' (CommonFunc); 用紙 0 = A4, 1 = A3; 用紙向き 0 = 縦, 1 = 横.
Module LabelLayout

    ' The labels one page holds: 列 across, 段 down.
    Public Function LabelsPerPage(ByVal def As SpecimenDataSet.Mラベル定義Row) As Integer
        Return Math.Max(1, CInt(def.ラベル列数)) * Math.Max(1, CInt(def.ラベル段数))
    End Function

    ' Draws one page of labels, from labels(first) on, row by row; each label is its lines' values.
    ' Returns the number of labels drawn.
    Public Function DrawPage(ByVal g As Graphics, ByVal def As SpecimenDataSet.Mラベル定義Row, ByVal labels As IList(Of String()), ByVal first As Integer) As Integer
        Dim cols As Integer = Math.Max(1, CInt(def.ラベル列数))
        Dim count As Integer = Math.Min(LabelsPerPage(def), labels.Count - first)
        For i As Integer = 0 To count - 1
            Dim x As Single = def.左マージン + (i Mod cols) * (def.ラベル幅 + def.ラベル間隔横)
            Dim y As Single = def.上マージン + (i \ cols) * (def.ラベル高 + def.ラベル間隔縦)
            DrawLabel(g, def, labels(first + i), New RectangleF(MMtoPrintUnit(x), MMtoPrintUnit(y), MMtoPrintUnit(def.ラベル幅), MMtoPrintUnit(def.ラベル高)))
        Next
        Return count
    End Function

    ' One label: per line its title (見出し, in the title column of 見出し幅) and value, each in its font; the frame
    ' (罫線外枠), the line between titles and values (罫線縦区切り) and between lines (罫線行区切り). A width of 0 draws no line.
    Private Sub DrawLabel(ByVal g As Graphics, ByVal def As SpecimenDataSet.Mラベル定義Row, ByVal values() As String, ByVal r As RectangleF)
        Dim lines As Integer = Math.Max(1, CInt(def.ラベル行数))
        Dim lineH As Single = r.Height / lines
        Dim titleW As Single = MMtoPrintUnit(def.見出し幅)
        Dim pad As Single = MMtoPrintUnit(1)
        Using fmt As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.Character, .FormatFlags = StringFormatFlags.NoWrap}
            For n As Integer = 1 To lines
                Dim top As Single = r.Top + (n - 1) * lineH
                If titleW > 0 Then
                    Using f As Font = DefFont(def, "見出し")
                        DrawText(g, def("見出し" & n).ToString(), f, New RectangleF(r.Left + pad, top, titleW - pad, lineH), fmt)
                    End Using
                End If
                Using f As Font = DefFont(def, n.ToString())
                    DrawText(g, If(n <= values.Length, values(n - 1), ""), f, New RectangleF(r.Left + titleW + pad, top, r.Width - titleW - pad * 2, lineH), fmt)
                End Using
                If n > 1 Then DrawLine(g, def.罫線行区切り, r.Left, top, r.Right, top)
            Next
        End Using
        If titleW > 0 Then DrawLine(g, def.罫線縦区切り, r.Left + titleW, r.Top, r.Left + titleW, r.Bottom)
        If def.罫線外枠 > 0 Then
            Using pen As New Pen(Color.Black, MMtoPrintUnit(def.罫線外枠))
                g.DrawRectangle(pen, r.X, r.Y, r.Width, r.Height)
            End Using
        End If
    End Sub

    ' Draws text as outlines (in printer units): Mono prints DrawString's text 4/3 too large and drops it from
    ' layout rectangles, while outlines print as drawn in the preview. Mono also outlines a filled path with a
    ' line one unit wide, so the path is made 100 times larger and drawn scaled down.
    Public Sub DrawText(ByVal g As Graphics, ByVal text As String, ByVal f As Font, ByVal layout As RectangleF, ByVal fmt As StringFormat)
        Const K As Single = 100
        Using path As New System.Drawing.Drawing2D.GraphicsPath
            path.AddString(text, f.FontFamily, CInt(f.Style), f.SizeInPoints * 100 / 72 * K, New RectangleF(layout.X * K, layout.Y * K, layout.Width * K, layout.Height * K), fmt)
            Dim state As System.Drawing.Drawing2D.GraphicsState = g.Save()
            g.ScaleTransform(1 / K, 1 / K)
            g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
            g.FillPath(Brushes.Black, path)
            g.Restore(state)
        End Using
    End Sub

    Private Sub DrawLine(ByVal g As Graphics, ByVal widthMM As Single, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
        If widthMM <= 0 Then Exit Sub
        Using pen As New Pen(Color.Black, MMtoPrintUnit(widthMM))
            g.DrawLine(pen, x1, y1, x2, y2)
        End Using
    End Sub

    ' The definition's font of a line ("1"-"8") or of the titles ("見出し").
    Private Function DefFont(ByVal def As SpecimenDataSet.Mラベル定義Row, ByVal suffix As String) As Font
        Return NewFont(def("font名" & suffix).ToString(), def("fontサイズ" & suffix).ToString(), def("fontスタイル" & suffix).ToString())
    End Function

    ' A font from its name, size (pt) and style as text; what is missing is LabelDefForm's default.
    Public Function NewFont(ByVal name As String, ByVal size As String, ByVal style As String) As Font
        If name = "" Then name = LabelDefForm.DEFAULT_FONT
        Dim points As Single = TextToSingle(size)
        If points <= 0 Then points = TextToSingle(LabelDefForm.DEFAULT_FONT_SIZE)
        If style = "" Then style = LabelDefForm.DEFAULT_FONT_STYLE
        Return New Font(name, points, CType(TextToInteger(style), FontStyle))
    End Function

    ' The lines of a specimen's label: per line the specimen's value (a Q標本抽出 row) of the print item (M印字項目,
    ' whose 項目名 is the column) the definition chose; a date as yyyy/MM/dd.
    Public Function LineValues(ByVal def As SpecimenDataSet.Mラベル定義Row, ByVal specimen As DataRow, ByVal items As SpecimenDataSet.M印字項目DataTable) As String()
        Dim values(7) As String
        For n As Integer = 1 To 8
            values(n - 1) = ""
            If def.IsNull("項目ID" & n) Then Continue For
            Dim item As SpecimenDataSet.M印字項目Row = items.FindByID(CShort(def("項目ID" & n)))
            If item Is Nothing OrElse Not specimen.Table.Columns.Contains(item.項目名) Then Continue For
            Dim v As Object = specimen(item.項目名)
            If TypeOf v Is Date Then
                values(n - 1) = CDate(v).ToString("yyyy/MM/dd")
            Else
                values(n - 1) = v.ToString()
            End If
        Next
        Return values
    End Function

    ' Shows a print document in a print preview, from which the user can print. Mono's preview leaves its print
    ' button (the toolbar button tagged 0) to the program, and leaves its preview controller on the document;
    ' .NET's preview has no ToolBar and prints itself.
    Public Sub ShowPrintPreview(ByVal owner As Form, ByVal doc As System.Drawing.Printing.PrintDocument)
        Using dlg As New PrintPreviewDialog
            dlg.Document = doc
            dlg.Size = New Size(900, 700)
            For Each bar As ToolBar In dlg.Controls.OfType(Of ToolBar)()
                AddHandler bar.ButtonClick, Sub(s, e) If Object.Equals(e.Button.Tag, 0) Then PrintOut(dlg, doc)
            Next
            dlg.ShowDialog(owner)
        End Using
    End Sub

    Private Sub PrintOut(ByVal owner As Form, ByVal doc As System.Drawing.Printing.PrintDocument)
        Try
            doc.PrintController = New System.Drawing.Printing.StandardPrintController
            doc.Print()
        Catch ex As Exception
            MessageBox.Show(owner, "印刷できませんでした。" & vbCrLf & ex.Message, doc.DocumentName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

End Module

' A print document of labels by a definition, as many pages as the labels need, on the definition's paper.
Public Class LabelDocument
    Inherits System.Drawing.Printing.PrintDocument

    Private ReadOnly def As SpecimenDataSet.Mラベル定義Row
    Private ReadOnly labels As IList(Of String())
    Private nextLabel As Integer

    ' The labels the last printing (or preview) drew.
    Public LabelsDrawn As Integer

    Public Sub New(ByVal def As SpecimenDataSet.Mラベル定義Row, ByVal labels As IList(Of String()))
        Me.def = def
        Me.labels = labels
        Me.DocumentName = def("ラベル名").ToString()
    End Sub

    Protected Overrides Sub OnBeginPrint(ByVal e As System.Drawing.Printing.PrintEventArgs)
        Dim kind As System.Drawing.Printing.PaperKind = If(def.用紙 = 1, System.Drawing.Printing.PaperKind.A3, System.Drawing.Printing.PaperKind.A4)
        Dim paper As New System.Drawing.Printing.PaperSize(kind.ToString(), If(def.用紙 = 1, 1169, 827), If(def.用紙 = 1, 1654, 1169))
        For Each p As System.Drawing.Printing.PaperSize In PrinterSettings.PaperSizes
            If p.Kind = kind OrElse p.PaperName = kind.ToString() Then paper = p : Exit For
        Next
        DefaultPageSettings.PaperSize = paper
        DefaultPageSettings.Landscape = (def.用紙向き = 1)
        ' Mono's preview pages ignore Landscape: a preview of 横 gets the paper turned instead.
        If def.用紙向き = 1 AndAlso PrintController.IsPreview Then
            DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize(paper.PaperName, paper.Height, paper.Width)
            DefaultPageSettings.Landscape = False
        End If
        nextLabel = 0
        LabelsDrawn = 0
        MyBase.OnBeginPrint(e)
    End Sub

    Protected Overrides Sub OnPrintPage(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        MyBase.OnPrintPage(e)
        Dim n As Integer = DrawPage(e.Graphics, def, labels, nextLabel)
        nextLabel += n
        LabelsDrawn += n
        e.HasMorePages = n > 0 AndAlso nextLabel < labels.Count
    End Sub

End Class
