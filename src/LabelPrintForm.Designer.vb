<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabelPrintForm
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbLabelDef = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.radAll = New System.Windows.Forms.RadioButton
        Me.radMark = New System.Windows.Forms.RadioButton
        Me.cmbMark = New System.Windows.Forms.ComboBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.SpecimenDataSet = New SpecimenManager.SpecimenDataSet
        Me.BS_Mラベル定義 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mラベル定義TableAdapter = New SpecimenManager.SpecimenDataSetTableAdapters.Mラベル定義TableAdapter
        Me.GroupBox1.SuspendLayout()
        CType(Me.SpecimenDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ラベル定義"
        '
        'cmbLabelDef
        '
        Me.cmbLabelDef.DisplayMember = "ラベル名"
        Me.cmbLabelDef.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLabelDef.FormattingEnabled = True
        Me.cmbLabelDef.Location = New System.Drawing.Point(90, 12)
        Me.cmbLabelDef.Name = "cmbLabelDef"
        Me.cmbLabelDef.Size = New System.Drawing.Size(230, 20)
        Me.cmbLabelDef.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radAll)
        Me.GroupBox1.Controls.Add(Me.radMark)
        Me.GroupBox1.Controls.Add(Me.cmbMark)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(308, 80)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "印刷する標本"
        '
        'radAll
        '
        Me.radAll.AutoSize = True
        Me.radAll.Checked = True
        Me.radAll.Location = New System.Drawing.Point(12, 22)
        Me.radAll.Name = "radAll"
        Me.radAll.Size = New System.Drawing.Size(160, 16)
        Me.radAll.TabIndex = 0
        Me.radAll.TabStop = True
        Me.radAll.Text = "表示中のすべての標本"
        '
        'radMark
        '
        Me.radMark.AutoSize = True
        Me.radMark.Location = New System.Drawing.Point(12, 48)
        Me.radMark.Name = "radMark"
        Me.radMark.Size = New System.Drawing.Size(130, 16)
        Me.radMark.TabIndex = 1
        Me.radMark.Text = "選択マークのある標本"
        '
        'cmbMark
        '
        Me.cmbMark.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMark.Enabled = False
        Me.cmbMark.FormattingEnabled = True
        Me.cmbMark.Location = New System.Drawing.Point(170, 46)
        Me.cmbMark.Name = "cmbMark"
        Me.cmbMark.Size = New System.Drawing.Size(126, 20)
        Me.cmbMark.TabIndex = 2
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(134, 138)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(100, 25)
        Me.cmdOK.TabIndex = 3
        Me.cmdOK.Text = "印刷プレビュー"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(240, 138)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 25)
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.Text = "ｷｬﾝｾﾙ"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'SpecimenDataSet
        '
        Me.SpecimenDataSet.DataSetName = "SpecimenDataSet"
        Me.SpecimenDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BS_Mラベル定義
        '
        Me.BS_Mラベル定義.DataMember = "Mラベル定義"
        Me.BS_Mラベル定義.DataSource = Me.SpecimenDataSet
        Me.BS_Mラベル定義.Sort = "ラベル名"
        '
        'Mラベル定義TableAdapter
        '
        Me.Mラベル定義TableAdapter.ClearBeforeFill = True
        '
        'LabelPrintForm
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(332, 175)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbLabelDef)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LabelPrintForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "標本ラベル印刷"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SpecimenDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbLabelDef As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radAll As System.Windows.Forms.RadioButton
    Friend WithEvents radMark As System.Windows.Forms.RadioButton
    Friend WithEvents cmbMark As System.Windows.Forms.ComboBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents SpecimenDataSet As SpecimenManager.SpecimenDataSet
    Friend WithEvents BS_Mラベル定義 As System.Windows.Forms.BindingSource
    Friend WithEvents Mラベル定義TableAdapter As SpecimenManager.SpecimenDataSetTableAdapters.Mラベル定義TableAdapter
End Class
