<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThumbnailForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SpecimenDataSet = New SpecimenManager.SpecimenDataSet
        Me.flpThumbs = New System.Windows.Forms.FlowLayoutPanel
        Me.lblCount = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'SpecimenDataSet
        '
        Me.SpecimenDataSet.DataSetName = "SpecimenDataSet"
        Me.SpecimenDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'flpThumbs
        '
        Me.flpThumbs.AutoScroll = True
        Me.flpThumbs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpThumbs.Location = New System.Drawing.Point(0, 0)
        Me.flpThumbs.Name = "flpThumbs"
        Me.flpThumbs.Size = New System.Drawing.Size(784, 539)
        Me.flpThumbs.TabIndex = 0
        '
        'lblCount
        '
        Me.lblCount.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblCount.Location = New System.Drawing.Point(0, 539)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(784, 22)
        Me.lblCount.TabIndex = 1
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ThumbnailForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.flpThumbs)
        Me.Controls.Add(Me.lblCount)
        Me.Name = "ThumbnailForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "サムネイル画面"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SpecimenDataSet As SpecimenManager.SpecimenDataSet
    Friend WithEvents flpThumbs As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblCount As System.Windows.Forms.Label
End Class
