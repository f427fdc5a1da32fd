' The specimens' pictures (Q標本サムネイル's 写真パス) as thumbnails, in 整理番号 order. Each picture box is
' サム幅 × サム高 scaled by サム画像比率, with the specimen's number and name under it; a missing or unreadable
' picture leaves its box empty. At most サム標本数制限 specimens are shown (0: no limit).
Public Class ThumbnailForm

    ' Whether the limit left specimens out (MainForm warns when サム制限警告 is set).
    Friend ReadOnly LimitCut As Boolean
    Friend ReadOnly ShownCount As Integer
    Friend ReadOnly TotalCount As Integer

    Public Sub New(ByVal control As SpecimenDataSet.MControlRow)
        InitializeComponent()
        Using adapter As New SpecimenDataSetTableAdapters.Q標本サムネイルTableAdapter
            adapter.Fill(SpecimenDataSet.Q標本サムネイル)
        End Using
        TotalCount = SpecimenDataSet.Q標本サムネイル.Count
        Dim rows As List(Of SpecimenDataSet.Q標本サムネイルRow) = ThumbnailRows(SpecimenDataSet.Q標本サムネイル, control.サム標本数制限, LimitCut)
        ShownCount = rows.Count
        Dim size As New Size(CInt(control.サム幅 * control.サム画像比率), CInt(control.サム高 * control.サム画像比率))
        flpThumbs.SuspendLayout()
        For Each row As SpecimenDataSet.Q標本サムネイルRow In rows
            flpThumbs.Controls.Add(NewCell(row, MainForm.PictureFile(control, row("写真パス")), size))
        Next
        flpThumbs.ResumeLayout()
        lblCount.Text = If(LimitCut, TotalCount & " 件中 先頭の " & ShownCount & " 件を表示しています", ShownCount & " 件")
    End Sub

    ' The rows to show: the first limit rows (all when limit is 0 or less); cut tells whether rows were left out.
    Friend Shared Function ThumbnailRows(ByVal table As SpecimenDataSet.Q標本サムネイルDataTable, ByVal limit As Integer, ByRef cut As Boolean) As List(Of SpecimenDataSet.Q標本サムネイルRow)
        cut = limit > 0 AndAlso table.Count > limit
        Return table.Cast(Of SpecimenDataSet.Q標本サムネイルRow)().Take(If(cut, limit, table.Count)).ToList()
    End Function

    ' The picture scaled to fit the size, or Nothing when the file is missing or not a picture.
    Friend Shared Function LoadThumbnail(ByVal file As String, ByVal size As Size) As Image
        If file = "" OrElse Not IO.File.Exists(file) Then Return Nothing
        Try
            Using img As Image = Image.FromFile(file)
                Dim scale As Double = Math.Min(size.Width / img.Width, size.Height / img.Height)
                Return New Bitmap(img, Math.Max(1, CInt(img.Width * scale)), Math.Max(1, CInt(img.Height * scale)))
            End Using
        Catch ex As OutOfMemoryException
            Return Nothing
        Catch ex As ArgumentException
            Return Nothing
        End Try
    End Function

    Private Function NewCell(ByVal row As SpecimenDataSet.Q標本サムネイルRow, ByVal file As String, ByVal size As Size) As Panel
        Dim picture As New PictureBox With {.Size = size, .SizeMode = PictureBoxSizeMode.CenterImage,
                                            .BorderStyle = BorderStyle.FixedSingle, .Image = LoadThumbnail(file, size)}
        Dim name As String = If(row.Is和名Null, If(row.IsM種名_学名Null, "", row.M種名_学名), row.和名)
        Dim caption As New Label With {.Text = row.整理番号 & vbCrLf & name, .Location = New Point(0, size.Height),
                                       .Width = size.Width, .TextAlign = ContentAlignment.TopCenter}
        ' As high as both lines in the label's font (a Japanese name is drawn in a taller fallback font)
        caption.Height = TextRenderer.MeasureText(caption.Text, caption.Font).Height
        Dim cell As New Panel With {.Size = New Size(size.Width, size.Height + caption.Height), .Margin = New Padding(4)}
        cell.Controls.Add(picture)
        cell.Controls.Add(caption)
        Return cell
    End Function

End Class
