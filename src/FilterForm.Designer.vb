<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FilterForm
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
        Me.lblTaxon = New System.Windows.Forms.Label
        Me.lblGenera = New System.Windows.Forms.Label
        Me.lblSpecies = New System.Windows.Forms.Label
        Me.lblSource = New System.Windows.Forms.Label
        Me.cmbTaxon = New System.Windows.Forms.ComboBox
        Me.cmbGenera = New System.Windows.Forms.ComboBox
        Me.cmbSpecies = New System.Windows.Forms.ComboBox
        Me.cmbSource = New System.Windows.Forms.ComboBox
        Me.chkMark1 = New System.Windows.Forms.CheckBox
        Me.chkMark2 = New System.Windows.Forms.CheckBox
        Me.chkMark3 = New System.Windows.Forms.CheckBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdClear = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblTaxon
        '
        Me.lblTaxon.AutoSize = True
        Me.lblTaxon.Location = New System.Drawing.Point(12, 15)
        Me.lblTaxon.Text = "分類"
        '
        'lblGenera
        '
        Me.lblGenera.AutoSize = True
        Me.lblGenera.Location = New System.Drawing.Point(12, 43)
        Me.lblGenera.Text = "属名"
        '
        'lblSpecies
        '
        Me.lblSpecies.AutoSize = True
        Me.lblSpecies.Location = New System.Drawing.Point(12, 71)
        Me.lblSpecies.Text = "種名"
        '
        'lblSource
        '
        Me.lblSource.AutoSize = True
        Me.lblSource.Location = New System.Drawing.Point(12, 99)
        Me.lblSource.Text = "産地"
        '
        'cmbTaxon
        '
        Me.cmbTaxon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTaxon.Location = New System.Drawing.Point(60, 12)
        Me.cmbTaxon.Name = "cmbTaxon"
        Me.cmbTaxon.Size = New System.Drawing.Size(310, 20)
        Me.cmbTaxon.TabIndex = 0
        '
        'cmbGenera
        '
        Me.cmbGenera.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGenera.Location = New System.Drawing.Point(60, 40)
        Me.cmbGenera.Name = "cmbGenera"
        Me.cmbGenera.Size = New System.Drawing.Size(310, 20)
        Me.cmbGenera.TabIndex = 1
        '
        'cmbSpecies
        '
        Me.cmbSpecies.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpecies.Location = New System.Drawing.Point(60, 68)
        Me.cmbSpecies.Name = "cmbSpecies"
        Me.cmbSpecies.Size = New System.Drawing.Size(310, 20)
        Me.cmbSpecies.TabIndex = 2
        '
        'cmbSource
        '
        Me.cmbSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSource.Location = New System.Drawing.Point(60, 96)
        Me.cmbSource.Name = "cmbSource"
        Me.cmbSource.Size = New System.Drawing.Size(310, 20)
        Me.cmbSource.TabIndex = 3
        '
        'chkMark1
        '
        Me.chkMark1.AutoSize = True
        Me.chkMark1.Location = New System.Drawing.Point(60, 126)
        Me.chkMark1.Name = "chkMark1"
        Me.chkMark1.TabIndex = 4
        '
        'chkMark2
        '
        Me.chkMark2.AutoSize = True
        Me.chkMark2.Location = New System.Drawing.Point(160, 126)
        Me.chkMark2.Name = "chkMark2"
        Me.chkMark2.TabIndex = 5
        '
        'chkMark3
        '
        Me.chkMark3.AutoSize = True
        Me.chkMark3.Location = New System.Drawing.Point(260, 126)
        Me.chkMark3.Name = "chkMark3"
        Me.chkMark3.TabIndex = 6
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(104, 160)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(84, 25)
        Me.cmdOK.TabIndex = 7
        Me.cmdOK.Text = "絞込み"
        '
        'cmdClear
        '
        Me.cmdClear.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdClear.Location = New System.Drawing.Point(194, 160)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(84, 25)
        Me.cmdClear.TabIndex = 8
        Me.cmdClear.Text = "解除"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(284, 160)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(84, 25)
        Me.cmdCancel.TabIndex = 9
        Me.cmdCancel.Text = "キャンセル"
        '
        'FilterForm
        '
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(384, 197)
        Me.Controls.Add(Me.lblTaxon)
        Me.Controls.Add(Me.lblGenera)
        Me.Controls.Add(Me.lblSpecies)
        Me.Controls.Add(Me.lblSource)
        Me.Controls.Add(Me.cmbTaxon)
        Me.Controls.Add(Me.cmbGenera)
        Me.Controls.Add(Me.cmbSpecies)
        Me.Controls.Add(Me.cmbSource)
        Me.Controls.Add(Me.chkMark1)
        Me.Controls.Add(Me.chkMark2)
        Me.Controls.Add(Me.chkMark3)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FilterForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "対象絞込み"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTaxon As System.Windows.Forms.Label
    Friend WithEvents lblGenera As System.Windows.Forms.Label
    Friend WithEvents lblSpecies As System.Windows.Forms.Label
    Friend WithEvents lblSource As System.Windows.Forms.Label
    Friend WithEvents cmbTaxon As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGenera As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSpecies As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSource As System.Windows.Forms.ComboBox
    Friend WithEvents chkMark1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMark2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMark3 As System.Windows.Forms.CheckBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
