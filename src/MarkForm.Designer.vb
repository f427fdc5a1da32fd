<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MarkForm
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
        Me.grpMark = New System.Windows.Forms.GroupBox
        Me.radMark1 = New System.Windows.Forms.RadioButton
        Me.radMark2 = New System.Windows.Forms.RadioButton
        Me.radMark3 = New System.Windows.Forms.RadioButton
        Me.grpAction = New System.Windows.Forms.GroupBox
        Me.radSet = New System.Windows.Forms.RadioButton
        Me.radClear = New System.Windows.Forms.RadioButton
        Me.lblTarget = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.grpMark.SuspendLayout()
        Me.grpAction.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpMark
        '
        Me.grpMark.Controls.Add(Me.radMark1)
        Me.grpMark.Controls.Add(Me.radMark2)
        Me.grpMark.Controls.Add(Me.radMark3)
        Me.grpMark.Location = New System.Drawing.Point(12, 12)
        Me.grpMark.Name = "grpMark"
        Me.grpMark.Size = New System.Drawing.Size(150, 100)
        Me.grpMark.TabIndex = 0
        Me.grpMark.TabStop = False
        Me.grpMark.Text = "選択マーク"
        '
        'radMark1
        '
        Me.radMark1.Checked = True
        Me.radMark1.Location = New System.Drawing.Point(12, 20)
        Me.radMark1.Name = "radMark1"
        Me.radMark1.Size = New System.Drawing.Size(130, 22)
        Me.radMark1.TabIndex = 0
        Me.radMark1.TabStop = True
        '
        'radMark2
        '
        Me.radMark2.Location = New System.Drawing.Point(12, 44)
        Me.radMark2.Name = "radMark2"
        Me.radMark2.Size = New System.Drawing.Size(130, 22)
        Me.radMark2.TabIndex = 1
        '
        'radMark3
        '
        Me.radMark3.Location = New System.Drawing.Point(12, 68)
        Me.radMark3.Name = "radMark3"
        Me.radMark3.Size = New System.Drawing.Size(130, 22)
        Me.radMark3.TabIndex = 2
        '
        'grpAction
        '
        Me.grpAction.Controls.Add(Me.radSet)
        Me.grpAction.Controls.Add(Me.radClear)
        Me.grpAction.Location = New System.Drawing.Point(174, 12)
        Me.grpAction.Name = "grpAction"
        Me.grpAction.Size = New System.Drawing.Size(150, 100)
        Me.grpAction.TabIndex = 1
        Me.grpAction.TabStop = False
        Me.grpAction.Text = "操作"
        '
        'radSet
        '
        Me.radSet.Checked = True
        Me.radSet.Location = New System.Drawing.Point(12, 20)
        Me.radSet.Name = "radSet"
        Me.radSet.Size = New System.Drawing.Size(130, 22)
        Me.radSet.TabIndex = 0
        Me.radSet.TabStop = True
        Me.radSet.Text = "マークを付ける"
        '
        'radClear
        '
        Me.radClear.Location = New System.Drawing.Point(12, 44)
        Me.radClear.Name = "radClear"
        Me.radClear.Size = New System.Drawing.Size(130, 22)
        Me.radClear.TabIndex = 1
        Me.radClear.Text = "マークを外す"
        '
        'lblTarget
        '
        Me.lblTarget.Location = New System.Drawing.Point(12, 122)
        Me.lblTarget.Name = "lblTarget"
        Me.lblTarget.Size = New System.Drawing.Size(312, 18)
        Me.lblTarget.TabIndex = 2
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(158, 150)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(80, 25)
        Me.cmdOK.TabIndex = 3
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(244, 150)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 25)
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.Text = "キャンセル"
        '
        'MarkForm
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(336, 187)
        Me.Controls.Add(Me.grpMark)
        Me.Controls.Add(Me.grpAction)
        Me.Controls.Add(Me.lblTarget)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MarkForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "選択マークの一括設定"
        Me.grpMark.ResumeLayout(False)
        Me.grpAction.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpMark As System.Windows.Forms.GroupBox
    Friend WithEvents radMark1 As System.Windows.Forms.RadioButton
    Friend WithEvents radMark2 As System.Windows.Forms.RadioButton
    Friend WithEvents radMark3 As System.Windows.Forms.RadioButton
    Friend WithEvents grpAction As System.Windows.Forms.GroupBox
    Friend WithEvents radSet As System.Windows.Forms.RadioButton
    Friend WithEvents radClear As System.Windows.Forms.RadioButton
    Friend WithEvents lblTarget As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
