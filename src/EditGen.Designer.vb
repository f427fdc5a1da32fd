<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditGen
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
        Me.BS_M分類 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BS_M属名 = New System.Windows.Forms.BindingSource(Me.components)
        Me.M分類TableAdapter = New SpecimenManager.SpecimenDataSetTableAdapters.M分類TableAdapter
        Me.M属名TableAdapter = New SpecimenManager.SpecimenDataSetTableAdapters.M属名TableAdapter
        Me.lblTaxon = New System.Windows.Forms.Label
        Me.cmbTaxon = New System.Windows.Forms.ComboBox
        Me.grdGenera = New System.Windows.Forms.DataGridView
        Me.cmdComment = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        CType(Me.SpecimenDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdGenera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SpecimenDataSet
        '
        Me.SpecimenDataSet.DataSetName = "SpecimenDataSet"
        Me.SpecimenDataSet.EnforceConstraints = False
        '
        'BS_M分類
        '
        Me.BS_M分類.DataMember = "M分類"
        Me.BS_M分類.DataSource = Me.SpecimenDataSet
        Me.BS_M分類.Sort = "分類CD"
        '
        'BS_M属名
        '
        Me.BS_M属名.DataMember = "M属名"
        Me.BS_M属名.DataSource = Me.SpecimenDataSet
        Me.BS_M属名.Filter = "分類CD=-1"
        '
        'lblTaxon
        '
        Me.lblTaxon.AutoSize = True
        Me.lblTaxon.Location = New System.Drawing.Point(12, 15)
        Me.lblTaxon.Name = "lblTaxon"
        Me.lblTaxon.Text = "分類"
        '
        'cmbTaxon
        '
        Me.cmbTaxon.DataSource = Me.BS_M分類
        Me.cmbTaxon.DisplayMember = "表示名"
        Me.cmbTaxon.ValueMember = "分類CD"
        Me.cmbTaxon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTaxon.Location = New System.Drawing.Point(60, 12)
        Me.cmbTaxon.Name = "cmbTaxon"
        Me.cmbTaxon.Size = New System.Drawing.Size(240, 20)
        Me.cmbTaxon.TabIndex = 0
        '
        'grdGenera
        '
        Me.grdGenera.AllowUserToAddRows = False
        Me.grdGenera.DataSource = Me.BS_M属名
        Me.grdGenera.Location = New System.Drawing.Point(12, 42)
        Me.grdGenera.Name = "grdGenera"
        Me.grdGenera.Size = New System.Drawing.Size(660, 330)
        Me.grdGenera.TabIndex = 1
        '
        'cmdComment
        '
        Me.cmdComment.Location = New System.Drawing.Point(12, 382)
        Me.cmdComment.Name = "cmdComment"
        Me.cmdComment.Size = New System.Drawing.Size(90, 25)
        Me.cmdComment.TabIndex = 2
        Me.cmdComment.Text = "属の解説"
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(390, 382)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(90, 25)
        Me.cmdAdd.Text = "追加"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(486, 382)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(90, 25)
        Me.cmdSave.TabIndex = 3
        Me.cmdSave.Text = "保存"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(582, 382)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(90, 25)
        Me.cmdClose.TabIndex = 4
        Me.cmdClose.Text = "閉じる"
        '
        'EditGen
        '
        Me.ClientSize = New System.Drawing.Size(684, 419)
        Me.Controls.Add(Me.lblTaxon)
        Me.Controls.Add(Me.cmbTaxon)
        Me.Controls.Add(Me.grdGenera)
        Me.Controls.Add(Me.cmdComment)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "EditGen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "属登録"
        CType(Me.SpecimenDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdGenera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SpecimenDataSet As SpecimenManager.SpecimenDataSet
    Friend WithEvents BS_M分類 As System.Windows.Forms.BindingSource
    Friend WithEvents BS_M属名 As System.Windows.Forms.BindingSource
    Friend WithEvents M分類TableAdapter As SpecimenManager.SpecimenDataSetTableAdapters.M分類TableAdapter
    Friend WithEvents M属名TableAdapter As SpecimenManager.SpecimenDataSetTableAdapters.M属名TableAdapter
    Friend WithEvents lblTaxon As System.Windows.Forms.Label
    Friend WithEvents cmbTaxon As System.Windows.Forms.ComboBox
    Friend WithEvents grdGenera As System.Windows.Forms.DataGridView
    Friend WithEvents cmdComment As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
