<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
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
        Me.BS_MControl = New System.Windows.Forms.BindingSource(Me.components)
        Me.grpRange = New System.Windows.Forms.GroupBox
        Me.grpNumber = New System.Windows.Forms.GroupBox
        Me.grpPicture = New System.Windows.Forms.GroupBox
        Me.grpMark = New System.Windows.Forms.GroupBox
        Me.grpDisplay = New System.Windows.Forms.GroupBox
        Me.grpThumb = New System.Windows.Forms.GroupBox
        Me.lblRangeHead1 = New System.Windows.Forms.Label
        Me.lblRangeHead2 = New System.Windows.Forms.Label
        Me.lblRangeHead3 = New System.Windows.Forms.Label
        Me.lblRangeHead4 = New System.Windows.Forms.Label
        Me.lblRangeHead5 = New System.Windows.Forms.Label
        Me.lblRange1 = New System.Windows.Forms.Label
        Me.nud分類Min = New System.Windows.Forms.NumericUpDown
        Me.nud分類Max = New System.Windows.Forms.NumericUpDown
        Me.nud分類特殊Min = New System.Windows.Forms.NumericUpDown
        Me.nud分類特殊Max = New System.Windows.Forms.NumericUpDown
        Me.txt分類備考 = New System.Windows.Forms.TextBox
        Me.lblRange2 = New System.Windows.Forms.Label
        Me.nud属Min = New System.Windows.Forms.NumericUpDown
        Me.nud属Max = New System.Windows.Forms.NumericUpDown
        Me.nud属特殊Min = New System.Windows.Forms.NumericUpDown
        Me.nud属特殊Max = New System.Windows.Forms.NumericUpDown
        Me.txt属備考 = New System.Windows.Forms.TextBox
        Me.lblRange3 = New System.Windows.Forms.Label
        Me.nud種Min = New System.Windows.Forms.NumericUpDown
        Me.nud種Max = New System.Windows.Forms.NumericUpDown
        Me.nud種特殊Min = New System.Windows.Forms.NumericUpDown
        Me.nud種特殊Max = New System.Windows.Forms.NumericUpDown
        Me.txt種備考 = New System.Windows.Forms.TextBox
        Me.lblNumbering = New System.Windows.Forms.Label
        Me.cmbNumbering = New System.Windows.Forms.ComboBox
        Me.lblPicPathMode = New System.Windows.Forms.Label
        Me.cmbPicPathMode = New System.Windows.Forms.ComboBox
        Me.lblOrgPicMode = New System.Windows.Forms.Label
        Me.cmbOrgPicMode = New System.Windows.Forms.ComboBox
        Me.lblPicPath = New System.Windows.Forms.Label
        Me.txtPicPath = New System.Windows.Forms.TextBox
        Me.lblMark1Name = New System.Windows.Forms.Label
        Me.txtMark1Name = New System.Windows.Forms.TextBox
        Me.lblMark2Name = New System.Windows.Forms.Label
        Me.txtMark2Name = New System.Windows.Forms.TextBox
        Me.lblMark3Name = New System.Windows.Forms.Label
        Me.txtMark3Name = New System.Windows.Forms.TextBox
        Me.chkCityCode = New System.Windows.Forms.CheckBox
        Me.chkAuthor = New System.Windows.Forms.CheckBox
        Me.chkAutoPicture = New System.Windows.Forms.CheckBox
        Me.lblThumbWidth = New System.Windows.Forms.Label
        Me.nudThumbWidth = New System.Windows.Forms.NumericUpDown
        Me.lblThumbHeight = New System.Windows.Forms.Label
        Me.nudThumbHeight = New System.Windows.Forms.NumericUpDown
        Me.lblThumbRatio = New System.Windows.Forms.Label
        Me.nudThumbRatio = New System.Windows.Forms.NumericUpDown
        Me.lblThumbLimit = New System.Windows.Forms.Label
        Me.nudThumbLimit = New System.Windows.Forms.NumericUpDown
        Me.chkThumbWarning = New System.Windows.Forms.CheckBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.grpRange.SuspendLayout()
        Me.grpNumber.SuspendLayout()
        Me.grpPicture.SuspendLayout()
        Me.grpMark.SuspendLayout()
        Me.grpDisplay.SuspendLayout()
        Me.grpThumb.SuspendLayout()
        CType(Me.nud分類Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud分類Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud分類特殊Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud分類特殊Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud属Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud属Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud属特殊Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud属特殊Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud種Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud種Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud種特殊Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud種特殊Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudThumbWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudThumbHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudThumbRatio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudThumbLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpRange
        '
        Me.grpRange.Controls.Add(Me.lblRangeHead1)
        Me.grpRange.Controls.Add(Me.lblRangeHead2)
        Me.grpRange.Controls.Add(Me.lblRangeHead3)
        Me.grpRange.Controls.Add(Me.lblRangeHead4)
        Me.grpRange.Controls.Add(Me.lblRangeHead5)
        Me.grpRange.Controls.Add(Me.lblRange1)
        Me.grpRange.Controls.Add(Me.nud分類Min)
        Me.grpRange.Controls.Add(Me.nud分類Max)
        Me.grpRange.Controls.Add(Me.nud分類特殊Min)
        Me.grpRange.Controls.Add(Me.nud分類特殊Max)
        Me.grpRange.Controls.Add(Me.txt分類備考)
        Me.grpRange.Controls.Add(Me.lblRange2)
        Me.grpRange.Controls.Add(Me.nud属Min)
        Me.grpRange.Controls.Add(Me.nud属Max)
        Me.grpRange.Controls.Add(Me.nud属特殊Min)
        Me.grpRange.Controls.Add(Me.nud属特殊Max)
        Me.grpRange.Controls.Add(Me.txt属備考)
        Me.grpRange.Controls.Add(Me.lblRange3)
        Me.grpRange.Controls.Add(Me.nud種Min)
        Me.grpRange.Controls.Add(Me.nud種Max)
        Me.grpRange.Controls.Add(Me.nud種特殊Min)
        Me.grpRange.Controls.Add(Me.nud種特殊Max)
        Me.grpRange.Controls.Add(Me.txt種備考)
        Me.grpRange.Location = New System.Drawing.Point(12, 12)
        Me.grpRange.Size = New System.Drawing.Size(536, 116)
        Me.grpRange.Text = "コードの範囲"
        Me.grpRange.Name = "grpRange"
        Me.grpRange.TabIndex = 0
        Me.grpRange.TabStop = False
        '
        'grpNumber
        '
        Me.grpNumber.Controls.Add(Me.lblNumbering)
        Me.grpNumber.Controls.Add(Me.cmbNumbering)
        Me.grpNumber.Location = New System.Drawing.Point(12, 134)
        Me.grpNumber.Size = New System.Drawing.Size(536, 50)
        Me.grpNumber.Text = "標本番号"
        Me.grpNumber.Name = "grpNumber"
        Me.grpNumber.TabIndex = 1
        Me.grpNumber.TabStop = False
        '
        'grpPicture
        '
        Me.grpPicture.Controls.Add(Me.lblPicPathMode)
        Me.grpPicture.Controls.Add(Me.cmbPicPathMode)
        Me.grpPicture.Controls.Add(Me.lblOrgPicMode)
        Me.grpPicture.Controls.Add(Me.cmbOrgPicMode)
        Me.grpPicture.Controls.Add(Me.lblPicPath)
        Me.grpPicture.Controls.Add(Me.txtPicPath)
        Me.grpPicture.Location = New System.Drawing.Point(12, 190)
        Me.grpPicture.Size = New System.Drawing.Size(536, 78)
        Me.grpPicture.Text = "画像"
        Me.grpPicture.Name = "grpPicture"
        Me.grpPicture.TabIndex = 2
        Me.grpPicture.TabStop = False
        '
        'grpMark
        '
        Me.grpMark.Controls.Add(Me.lblMark1Name)
        Me.grpMark.Controls.Add(Me.txtMark1Name)
        Me.grpMark.Controls.Add(Me.lblMark2Name)
        Me.grpMark.Controls.Add(Me.txtMark2Name)
        Me.grpMark.Controls.Add(Me.lblMark3Name)
        Me.grpMark.Controls.Add(Me.txtMark3Name)
        Me.grpMark.Location = New System.Drawing.Point(12, 274)
        Me.grpMark.Size = New System.Drawing.Size(264, 100)
        Me.grpMark.Text = "選択マークの名前"
        Me.grpMark.Name = "grpMark"
        Me.grpMark.TabIndex = 3
        Me.grpMark.TabStop = False
        '
        'grpDisplay
        '
        Me.grpDisplay.Controls.Add(Me.chkCityCode)
        Me.grpDisplay.Controls.Add(Me.chkAuthor)
        Me.grpDisplay.Controls.Add(Me.chkAutoPicture)
        Me.grpDisplay.Location = New System.Drawing.Point(284, 274)
        Me.grpDisplay.Size = New System.Drawing.Size(264, 100)
        Me.grpDisplay.Text = "表示"
        Me.grpDisplay.Name = "grpDisplay"
        Me.grpDisplay.TabIndex = 4
        Me.grpDisplay.TabStop = False
        '
        'grpThumb
        '
        Me.grpThumb.Controls.Add(Me.lblThumbWidth)
        Me.grpThumb.Controls.Add(Me.nudThumbWidth)
        Me.grpThumb.Controls.Add(Me.lblThumbHeight)
        Me.grpThumb.Controls.Add(Me.nudThumbHeight)
        Me.grpThumb.Controls.Add(Me.lblThumbRatio)
        Me.grpThumb.Controls.Add(Me.nudThumbRatio)
        Me.grpThumb.Controls.Add(Me.lblThumbLimit)
        Me.grpThumb.Controls.Add(Me.nudThumbLimit)
        Me.grpThumb.Controls.Add(Me.chkThumbWarning)
        Me.grpThumb.Location = New System.Drawing.Point(12, 380)
        Me.grpThumb.Size = New System.Drawing.Size(536, 78)
        Me.grpThumb.Text = "サムネイル"
        Me.grpThumb.Name = "grpThumb"
        Me.grpThumb.TabIndex = 5
        Me.grpThumb.TabStop = False
        '
        'lblRangeHead1
        '
        Me.lblRangeHead1.Location = New System.Drawing.Point(60, 18)
        Me.lblRangeHead1.Size = New System.Drawing.Size(70, 16)
        Me.lblRangeHead1.Text = "最小"
        Me.lblRangeHead1.Name = "lblRangeHead1"
        Me.lblRangeHead1.TabIndex = 0
        '
        'lblRangeHead2
        '
        Me.lblRangeHead2.Location = New System.Drawing.Point(136, 18)
        Me.lblRangeHead2.Size = New System.Drawing.Size(70, 16)
        Me.lblRangeHead2.Text = "最大"
        Me.lblRangeHead2.Name = "lblRangeHead2"
        Me.lblRangeHead2.TabIndex = 1
        '
        'lblRangeHead3
        '
        Me.lblRangeHead3.Location = New System.Drawing.Point(212, 18)
        Me.lblRangeHead3.Size = New System.Drawing.Size(70, 16)
        Me.lblRangeHead3.Text = "特殊 最小"
        Me.lblRangeHead3.Name = "lblRangeHead3"
        Me.lblRangeHead3.TabIndex = 2
        '
        'lblRangeHead4
        '
        Me.lblRangeHead4.Location = New System.Drawing.Point(288, 18)
        Me.lblRangeHead4.Size = New System.Drawing.Size(70, 16)
        Me.lblRangeHead4.Text = "特殊 最大"
        Me.lblRangeHead4.Name = "lblRangeHead4"
        Me.lblRangeHead4.TabIndex = 3
        '
        'lblRangeHead5
        '
        Me.lblRangeHead5.Location = New System.Drawing.Point(364, 18)
        Me.lblRangeHead5.Size = New System.Drawing.Size(70, 16)
        Me.lblRangeHead5.Text = "備考"
        Me.lblRangeHead5.Name = "lblRangeHead5"
        Me.lblRangeHead5.TabIndex = 4
        '
        'lblRange1
        '
        Me.lblRange1.Location = New System.Drawing.Point(10, 41)
        Me.lblRange1.Size = New System.Drawing.Size(46, 16)
        Me.lblRange1.Text = "分類"
        Me.lblRange1.Name = "lblRange1"
        Me.lblRange1.TabIndex = 5
        '
        'nud分類Min
        '
        Me.nud分類Min.Location = New System.Drawing.Point(60, 38)
        Me.nud分類Min.Size = New System.Drawing.Size(70, 19)
        Me.nud分類Min.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nud分類Min.Name = "nud分類Min"
        Me.nud分類Min.TabIndex = 6
        '
        'nud分類Max
        '
        Me.nud分類Max.Location = New System.Drawing.Point(136, 38)
        Me.nud分類Max.Size = New System.Drawing.Size(70, 19)
        Me.nud分類Max.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nud分類Max.Name = "nud分類Max"
        Me.nud分類Max.TabIndex = 7
        '
        'nud分類特殊Min
        '
        Me.nud分類特殊Min.Location = New System.Drawing.Point(212, 38)
        Me.nud分類特殊Min.Size = New System.Drawing.Size(70, 19)
        Me.nud分類特殊Min.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nud分類特殊Min.Name = "nud分類特殊Min"
        Me.nud分類特殊Min.TabIndex = 8
        '
        'nud分類特殊Max
        '
        Me.nud分類特殊Max.Location = New System.Drawing.Point(288, 38)
        Me.nud分類特殊Max.Size = New System.Drawing.Size(70, 19)
        Me.nud分類特殊Max.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nud分類特殊Max.Name = "nud分類特殊Max"
        Me.nud分類特殊Max.TabIndex = 9
        '
        'txt分類備考
        '
        Me.txt分類備考.Location = New System.Drawing.Point(364, 38)
        Me.txt分類備考.Size = New System.Drawing.Size(160, 19)
        Me.txt分類備考.Name = "txt分類備考"
        Me.txt分類備考.TabIndex = 10
        '
        'lblRange2
        '
        Me.lblRange2.Location = New System.Drawing.Point(10, 67)
        Me.lblRange2.Size = New System.Drawing.Size(46, 16)
        Me.lblRange2.Text = "属"
        Me.lblRange2.Name = "lblRange2"
        Me.lblRange2.TabIndex = 11
        '
        'nud属Min
        '
        Me.nud属Min.Location = New System.Drawing.Point(60, 64)
        Me.nud属Min.Size = New System.Drawing.Size(70, 19)
        Me.nud属Min.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nud属Min.Name = "nud属Min"
        Me.nud属Min.TabIndex = 12
        '
        'nud属Max
        '
        Me.nud属Max.Location = New System.Drawing.Point(136, 64)
        Me.nud属Max.Size = New System.Drawing.Size(70, 19)
        Me.nud属Max.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nud属Max.Name = "nud属Max"
        Me.nud属Max.TabIndex = 13
        '
        'nud属特殊Min
        '
        Me.nud属特殊Min.Location = New System.Drawing.Point(212, 64)
        Me.nud属特殊Min.Size = New System.Drawing.Size(70, 19)
        Me.nud属特殊Min.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nud属特殊Min.Name = "nud属特殊Min"
        Me.nud属特殊Min.TabIndex = 14
        '
        'nud属特殊Max
        '
        Me.nud属特殊Max.Location = New System.Drawing.Point(288, 64)
        Me.nud属特殊Max.Size = New System.Drawing.Size(70, 19)
        Me.nud属特殊Max.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nud属特殊Max.Name = "nud属特殊Max"
        Me.nud属特殊Max.TabIndex = 15
        '
        'txt属備考
        '
        Me.txt属備考.Location = New System.Drawing.Point(364, 64)
        Me.txt属備考.Size = New System.Drawing.Size(160, 19)
        Me.txt属備考.Name = "txt属備考"
        Me.txt属備考.TabIndex = 16
        '
        'lblRange3
        '
        Me.lblRange3.Location = New System.Drawing.Point(10, 93)
        Me.lblRange3.Size = New System.Drawing.Size(46, 16)
        Me.lblRange3.Text = "種"
        Me.lblRange3.Name = "lblRange3"
        Me.lblRange3.TabIndex = 17
        '
        'nud種Min
        '
        Me.nud種Min.Location = New System.Drawing.Point(60, 90)
        Me.nud種Min.Size = New System.Drawing.Size(70, 19)
        Me.nud種Min.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nud種Min.Name = "nud種Min"
        Me.nud種Min.TabIndex = 18
        '
        'nud種Max
        '
        Me.nud種Max.Location = New System.Drawing.Point(136, 90)
        Me.nud種Max.Size = New System.Drawing.Size(70, 19)
        Me.nud種Max.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nud種Max.Name = "nud種Max"
        Me.nud種Max.TabIndex = 19
        '
        'nud種特殊Min
        '
        Me.nud種特殊Min.Location = New System.Drawing.Point(212, 90)
        Me.nud種特殊Min.Size = New System.Drawing.Size(70, 19)
        Me.nud種特殊Min.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nud種特殊Min.Name = "nud種特殊Min"
        Me.nud種特殊Min.TabIndex = 20
        '
        'nud種特殊Max
        '
        Me.nud種特殊Max.Location = New System.Drawing.Point(288, 90)
        Me.nud種特殊Max.Size = New System.Drawing.Size(70, 19)
        Me.nud種特殊Max.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nud種特殊Max.Name = "nud種特殊Max"
        Me.nud種特殊Max.TabIndex = 21
        '
        'txt種備考
        '
        Me.txt種備考.Location = New System.Drawing.Point(364, 90)
        Me.txt種備考.Size = New System.Drawing.Size(160, 19)
        Me.txt種備考.Name = "txt種備考"
        Me.txt種備考.TabIndex = 22
        '
        'lblNumbering
        '
        Me.lblNumbering.Location = New System.Drawing.Point(10, 23)
        Me.lblNumbering.Size = New System.Drawing.Size(76, 16)
        Me.lblNumbering.Text = "取得方法"
        Me.lblNumbering.Name = "lblNumbering"
        Me.lblNumbering.TabIndex = 0
        '
        'cmbNumbering
        '
        Me.cmbNumbering.Location = New System.Drawing.Point(90, 20)
        Me.cmbNumbering.Size = New System.Drawing.Size(260, 20)
        Me.cmbNumbering.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNumbering.Items.AddRange(New Object() {"最大の整理番号の次", "分類・属・種コード + 連番"})
        Me.cmbNumbering.Name = "cmbNumbering"
        Me.cmbNumbering.TabIndex = 1
        '
        'lblPicPathMode
        '
        Me.lblPicPathMode.Location = New System.Drawing.Point(10, 23)
        Me.lblPicPathMode.Size = New System.Drawing.Size(76, 16)
        Me.lblPicPathMode.Text = "パスの指定"
        Me.lblPicPathMode.Name = "lblPicPathMode"
        Me.lblPicPathMode.TabIndex = 0
        '
        'cmbPicPathMode
        '
        Me.cmbPicPathMode.Location = New System.Drawing.Point(90, 20)
        Me.cmbPicPathMode.Size = New System.Drawing.Size(200, 20)
        Me.cmbPicPathMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPicPathMode.Items.AddRange(New Object() {"絶対パス", "画像フォルダからの相対パス"})
        Me.cmbPicPathMode.Name = "cmbPicPathMode"
        Me.cmbPicPathMode.TabIndex = 1
        '
        'lblOrgPicMode
        '
        Me.lblOrgPicMode.Location = New System.Drawing.Point(300, 23)
        Me.lblOrgPicMode.Size = New System.Drawing.Size(60, 16)
        Me.lblOrgPicMode.Text = "実寸表示"
        Me.lblOrgPicMode.Name = "lblOrgPicMode"
        Me.lblOrgPicMode.TabIndex = 2
        '
        'cmbOrgPicMode
        '
        Me.cmbOrgPicMode.Location = New System.Drawing.Point(364, 20)
        Me.cmbOrgPicMode.Size = New System.Drawing.Size(160, 20)
        Me.cmbOrgPicMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOrgPicMode.Items.AddRange(New Object() {"通常のウィンドウ", "最大化したウィンドウ"})
        Me.cmbOrgPicMode.Name = "cmbOrgPicMode"
        Me.cmbOrgPicMode.TabIndex = 3
        '
        'lblPicPath
        '
        Me.lblPicPath.Location = New System.Drawing.Point(10, 51)
        Me.lblPicPath.Size = New System.Drawing.Size(76, 16)
        Me.lblPicPath.Text = "画像フォルダ"
        Me.lblPicPath.Name = "lblPicPath"
        Me.lblPicPath.TabIndex = 4
        '
        'txtPicPath
        '
        Me.txtPicPath.Location = New System.Drawing.Point(90, 48)
        Me.txtPicPath.Size = New System.Drawing.Size(434, 19)
        Me.txtPicPath.Name = "txtPicPath"
        Me.txtPicPath.TabIndex = 5
        '
        'lblMark1Name
        '
        Me.lblMark1Name.Location = New System.Drawing.Point(10, 21)
        Me.lblMark1Name.Size = New System.Drawing.Size(60, 16)
        Me.lblMark1Name.Text = "マーク1"
        Me.lblMark1Name.Name = "lblMark1Name"
        Me.lblMark1Name.TabIndex = 0
        '
        'txtMark1Name
        '
        Me.txtMark1Name.Location = New System.Drawing.Point(76, 18)
        Me.txtMark1Name.Size = New System.Drawing.Size(176, 19)
        Me.txtMark1Name.Name = "txtMark1Name"
        Me.txtMark1Name.TabIndex = 1
        '
        'lblMark2Name
        '
        Me.lblMark2Name.Location = New System.Drawing.Point(10, 47)
        Me.lblMark2Name.Size = New System.Drawing.Size(60, 16)
        Me.lblMark2Name.Text = "マーク2"
        Me.lblMark2Name.Name = "lblMark2Name"
        Me.lblMark2Name.TabIndex = 2
        '
        'txtMark2Name
        '
        Me.txtMark2Name.Location = New System.Drawing.Point(76, 44)
        Me.txtMark2Name.Size = New System.Drawing.Size(176, 19)
        Me.txtMark2Name.Name = "txtMark2Name"
        Me.txtMark2Name.TabIndex = 3
        '
        'lblMark3Name
        '
        Me.lblMark3Name.Location = New System.Drawing.Point(10, 73)
        Me.lblMark3Name.Size = New System.Drawing.Size(60, 16)
        Me.lblMark3Name.Text = "マーク3"
        Me.lblMark3Name.Name = "lblMark3Name"
        Me.lblMark3Name.TabIndex = 4
        '
        'txtMark3Name
        '
        Me.txtMark3Name.Location = New System.Drawing.Point(76, 70)
        Me.txtMark3Name.Size = New System.Drawing.Size(176, 19)
        Me.txtMark3Name.Name = "txtMark3Name"
        Me.txtMark3Name.TabIndex = 5
        '
        'chkCityCode
        '
        Me.chkCityCode.Location = New System.Drawing.Point(12, 18)
        Me.chkCityCode.Size = New System.Drawing.Size(240, 22)
        Me.chkCityCode.Text = "自治体コードを使用する"
        Me.chkCityCode.Name = "chkCityCode"
        Me.chkCityCode.TabIndex = 0
        '
        'chkAuthor
        '
        Me.chkAuthor.Location = New System.Drawing.Point(12, 44)
        Me.chkAuthor.Size = New System.Drawing.Size(240, 22)
        Me.chkAuthor.Text = "命名者を表示する"
        Me.chkAuthor.Name = "chkAuthor"
        Me.chkAuthor.TabIndex = 1
        '
        'chkAutoPicture
        '
        Me.chkAutoPicture.Location = New System.Drawing.Point(12, 70)
        Me.chkAutoPicture.Size = New System.Drawing.Size(240, 22)
        Me.chkAutoPicture.Text = "画像を自動表示する"
        Me.chkAutoPicture.Name = "chkAutoPicture"
        Me.chkAutoPicture.TabIndex = 2
        '
        'lblThumbWidth
        '
        Me.lblThumbWidth.Location = New System.Drawing.Point(10, 23)
        Me.lblThumbWidth.Size = New System.Drawing.Size(40, 16)
        Me.lblThumbWidth.Text = "幅"
        Me.lblThumbWidth.Name = "lblThumbWidth"
        Me.lblThumbWidth.TabIndex = 0
        '
        'nudThumbWidth
        '
        Me.nudThumbWidth.Location = New System.Drawing.Point(54, 20)
        Me.nudThumbWidth.Size = New System.Drawing.Size(60, 19)
        Me.nudThumbWidth.Minimum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.nudThumbWidth.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudThumbWidth.Name = "nudThumbWidth"
        Me.nudThumbWidth.TabIndex = 1
        '
        'lblThumbHeight
        '
        Me.lblThumbHeight.Location = New System.Drawing.Point(130, 23)
        Me.lblThumbHeight.Size = New System.Drawing.Size(40, 16)
        Me.lblThumbHeight.Text = "高さ"
        Me.lblThumbHeight.Name = "lblThumbHeight"
        Me.lblThumbHeight.TabIndex = 2
        '
        'nudThumbHeight
        '
        Me.nudThumbHeight.Location = New System.Drawing.Point(174, 20)
        Me.nudThumbHeight.Size = New System.Drawing.Size(60, 19)
        Me.nudThumbHeight.Minimum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.nudThumbHeight.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudThumbHeight.Name = "nudThumbHeight"
        Me.nudThumbHeight.TabIndex = 3
        '
        'lblThumbRatio
        '
        Me.lblThumbRatio.Location = New System.Drawing.Point(250, 23)
        Me.lblThumbRatio.Size = New System.Drawing.Size(60, 16)
        Me.lblThumbRatio.Text = "画像比率"
        Me.lblThumbRatio.Name = "lblThumbRatio"
        Me.lblThumbRatio.TabIndex = 4
        '
        'nudThumbRatio
        '
        Me.nudThumbRatio.Location = New System.Drawing.Point(314, 20)
        Me.nudThumbRatio.Size = New System.Drawing.Size(60, 19)
        Me.nudThumbRatio.DecimalPlaces = 2
        Me.nudThumbRatio.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudThumbRatio.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudThumbRatio.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudThumbRatio.Name = "nudThumbRatio"
        Me.nudThumbRatio.TabIndex = 5
        '
        'lblThumbLimit
        '
        Me.lblThumbLimit.Location = New System.Drawing.Point(10, 51)
        Me.lblThumbLimit.Size = New System.Drawing.Size(120, 16)
        Me.lblThumbLimit.Text = "表示数の上限 (0:なし)"
        Me.lblThumbLimit.Name = "lblThumbLimit"
        Me.lblThumbLimit.TabIndex = 6
        '
        'nudThumbLimit
        '
        Me.nudThumbLimit.Location = New System.Drawing.Point(134, 48)
        Me.nudThumbLimit.Size = New System.Drawing.Size(70, 19)
        Me.nudThumbLimit.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nudThumbLimit.Name = "nudThumbLimit"
        Me.nudThumbLimit.TabIndex = 7
        '
        'chkThumbWarning
        '
        Me.chkThumbWarning.Location = New System.Drawing.Point(250, 46)
        Me.chkThumbWarning.Size = New System.Drawing.Size(270, 22)
        Me.chkThumbWarning.Text = "上限を超えたときに警告する"
        Me.chkThumbWarning.Name = "chkThumbWarning"
        Me.chkThumbWarning.TabIndex = 8
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(382, 468)
        Me.cmdOK.Size = New System.Drawing.Size(80, 25)
        Me.cmdOK.Text = "OK"
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.TabIndex = 6
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(468, 468)
        Me.cmdCancel.Size = New System.Drawing.Size(80, 25)
        Me.cmdCancel.Text = "キャンセル"
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 7
        '
        'SettingsForm
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(560, 505)
        Me.Controls.Add(Me.grpRange)
        Me.Controls.Add(Me.grpNumber)
        Me.Controls.Add(Me.grpPicture)
        Me.Controls.Add(Me.grpMark)
        Me.Controls.Add(Me.grpDisplay)
        Me.Controls.Add(Me.grpThumb)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingsForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "環境設定"
        CType(Me.nud分類Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud分類Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud分類特殊Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud分類特殊Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud属Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud属Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud属特殊Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud属特殊Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud種Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud種Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud種特殊Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud種特殊Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudThumbWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudThumbHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudThumbRatio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudThumbLimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRange.ResumeLayout(False)
        Me.grpRange.PerformLayout()
        Me.grpNumber.ResumeLayout(False)
        Me.grpNumber.PerformLayout()
        Me.grpPicture.ResumeLayout(False)
        Me.grpPicture.PerformLayout()
        Me.grpMark.ResumeLayout(False)
        Me.grpMark.PerformLayout()
        Me.grpDisplay.ResumeLayout(False)
        Me.grpDisplay.PerformLayout()
        Me.grpThumb.ResumeLayout(False)
        Me.grpThumb.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BS_MControl As System.Windows.Forms.BindingSource
    Friend WithEvents grpRange As System.Windows.Forms.GroupBox
    Friend WithEvents grpNumber As System.Windows.Forms.GroupBox
    Friend WithEvents grpPicture As System.Windows.Forms.GroupBox
    Friend WithEvents grpMark As System.Windows.Forms.GroupBox
    Friend WithEvents grpDisplay As System.Windows.Forms.GroupBox
    Friend WithEvents grpThumb As System.Windows.Forms.GroupBox
    Friend WithEvents lblRangeHead1 As System.Windows.Forms.Label
    Friend WithEvents lblRangeHead2 As System.Windows.Forms.Label
    Friend WithEvents lblRangeHead3 As System.Windows.Forms.Label
    Friend WithEvents lblRangeHead4 As System.Windows.Forms.Label
    Friend WithEvents lblRangeHead5 As System.Windows.Forms.Label
    Friend WithEvents lblRange1 As System.Windows.Forms.Label
    Friend WithEvents nud分類Min As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud分類Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud分類特殊Min As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud分類特殊Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt分類備考 As System.Windows.Forms.TextBox
    Friend WithEvents lblRange2 As System.Windows.Forms.Label
    Friend WithEvents nud属Min As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud属Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud属特殊Min As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud属特殊Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt属備考 As System.Windows.Forms.TextBox
    Friend WithEvents lblRange3 As System.Windows.Forms.Label
    Friend WithEvents nud種Min As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud種Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud種特殊Min As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud種特殊Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt種備考 As System.Windows.Forms.TextBox
    Friend WithEvents lblNumbering As System.Windows.Forms.Label
    Friend WithEvents cmbNumbering As System.Windows.Forms.ComboBox
    Friend WithEvents lblPicPathMode As System.Windows.Forms.Label
    Friend WithEvents cmbPicPathMode As System.Windows.Forms.ComboBox
    Friend WithEvents lblOrgPicMode As System.Windows.Forms.Label
    Friend WithEvents cmbOrgPicMode As System.Windows.Forms.ComboBox
    Friend WithEvents lblPicPath As System.Windows.Forms.Label
    Friend WithEvents txtPicPath As System.Windows.Forms.TextBox
    Friend WithEvents lblMark1Name As System.Windows.Forms.Label
    Friend WithEvents txtMark1Name As System.Windows.Forms.TextBox
    Friend WithEvents lblMark2Name As System.Windows.Forms.Label
    Friend WithEvents txtMark2Name As System.Windows.Forms.TextBox
    Friend WithEvents lblMark3Name As System.Windows.Forms.Label
    Friend WithEvents txtMark3Name As System.Windows.Forms.TextBox
    Friend WithEvents chkCityCode As System.Windows.Forms.CheckBox
    Friend WithEvents chkAuthor As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutoPicture As System.Windows.Forms.CheckBox
    Friend WithEvents lblThumbWidth As System.Windows.Forms.Label
    Friend WithEvents nudThumbWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblThumbHeight As System.Windows.Forms.Label
    Friend WithEvents nudThumbHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblThumbRatio As System.Windows.Forms.Label
    Friend WithEvents nudThumbRatio As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblThumbLimit As System.Windows.Forms.Label
    Friend WithEvents nudThumbLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkThumbWarning As System.Windows.Forms.CheckBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
