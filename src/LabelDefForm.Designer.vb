Partial Class LabelDefForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LabelDefForm))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdNewDef = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.cmbLabelDefList = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdPreview = New System.Windows.Forms.Button()
        Me.cmdCopy = New System.Windows.Forms.Button()
        Me.cmbLabelLines = New System.Windows.Forms.ComboBox()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtDefName = New System.Windows.Forms.TextBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtLineWYoko = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtLineWTate = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtLineWRect = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblFontMidashiSize = New System.Windows.Forms.Label()
        Me.lblFontMidashiStyle = New System.Windows.Forms.Label()
        Me.lblFontStyle8 = New System.Windows.Forms.Label()
        Me.lblFontStyle7 = New System.Windows.Forms.Label()
        Me.lblFontStyle6 = New System.Windows.Forms.Label()
        Me.lblFontStyle5 = New System.Windows.Forms.Label()
        Me.lblFontStyle4 = New System.Windows.Forms.Label()
        Me.lblFontStyle3 = New System.Windows.Forms.Label()
        Me.lblFontStyle2 = New System.Windows.Forms.Label()
        Me.lblFontStyle1 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lblFontSize8 = New System.Windows.Forms.Label()
        Me.lblFontSize7 = New System.Windows.Forms.Label()
        Me.lblFontSize6 = New System.Windows.Forms.Label()
        Me.lblFontSize5 = New System.Windows.Forms.Label()
        Me.lblFontSize4 = New System.Windows.Forms.Label()
        Me.lblFontSize3 = New System.Windows.Forms.Label()
        Me.lblFontSize2 = New System.Windows.Forms.Label()
        Me.lblFontSize1 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblFontL8 = New System.Windows.Forms.Label()
        Me.cmdFontL8 = New System.Windows.Forms.Button()
        Me.lblFontL7 = New System.Windows.Forms.Label()
        Me.cmdFontL7 = New System.Windows.Forms.Button()
        Me.lblFontL6 = New System.Windows.Forms.Label()
        Me.cmdFontL6 = New System.Windows.Forms.Button()
        Me.lblFontL5 = New System.Windows.Forms.Label()
        Me.cmdFontL5 = New System.Windows.Forms.Button()
        Me.lblFontL4 = New System.Windows.Forms.Label()
        Me.cmdFontL4 = New System.Windows.Forms.Button()
        Me.lblFontL3 = New System.Windows.Forms.Label()
        Me.cmdFontL3 = New System.Windows.Forms.Button()
        Me.lblFontL2 = New System.Windows.Forms.Label()
        Me.cmdFontL2 = New System.Windows.Forms.Button()
        Me.lblFontMidashi = New System.Windows.Forms.Label()
        Me.lblFontL1 = New System.Windows.Forms.Label()
        Me.cmdFontMidashi = New System.Windows.Forms.Button()
        Me.cmdFontL1 = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtTitle8 = New System.Windows.Forms.TextBox()
        Me.cmbLine8L = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtTitle7 = New System.Windows.Forms.TextBox()
        Me.cmbLine7L = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtTitle6 = New System.Windows.Forms.TextBox()
        Me.cmbLine6L = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtTitle5 = New System.Windows.Forms.TextBox()
        Me.cmbLine5L = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtTitle4 = New System.Windows.Forms.TextBox()
        Me.cmbLine4L = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtTitle3 = New System.Windows.Forms.TextBox()
        Me.cmbLine3L = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtTitle2 = New System.Windows.Forms.TextBox()
        Me.cmbLine2L = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtTitle1 = New System.Windows.Forms.TextBox()
        Me.cmbLine1L = New System.Windows.Forms.ComboBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.txtTitleWidth = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtSpaceHeight = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtSpaceWidth = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtLabelHeight = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtLabelWidth = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtMarginT = New System.Windows.Forms.TextBox()
        Me.txtMarginL = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtColNum = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtRowNum = New System.Windows.Forms.TextBox()
        Me.cmbPaper = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.radYoko = New System.Windows.Forms.RadioButton()
        Me.radTate = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SpecimenDataSet = New SpecimenManager.SpecimenDataSet()
        Me.BS_M印字項目 = New System.Windows.Forms.BindingSource(Me.components)
        Me.M印字項目TableAdapter = New SpecimenManager.SpecimenDataSetTableAdapters.M印字項目TableAdapter()
        Me.BS_Mラベル定義 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mラベル定義TableAdapter = New SpecimenManager.SpecimenDataSetTableAdapters.Mラベル定義TableAdapter()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecimenDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.cmdClose)
        Me.Panel1.Controls.Add(Me.cmdNewDef)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.cmbLabelDefList)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(794, 35)
        Me.Panel1.TabIndex = 0
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(704, 4)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(77, 25)
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Text = "閉じる"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'cmdNewDef
        '
        Me.cmdNewDef.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdNewDef.Location = New System.Drawing.Point(340, 3)
        Me.cmdNewDef.Name = "cmdNewDef"
        Me.cmdNewDef.Size = New System.Drawing.Size(81, 24)
        Me.cmdNewDef.TabIndex = 1
        Me.cmdNewDef.Text = "新規ラベル"
        Me.cmdNewDef.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(25, 10)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(57, 12)
        Me.Label39.TabIndex = 168
        Me.Label39.Text = "ラベル選択"
        '
        'cmbLabelDefList
        '
        Me.cmbLabelDefList.DisplayMember = "ラベル名"
        Me.cmbLabelDefList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLabelDefList.FormattingEnabled = True
        Me.cmbLabelDefList.Location = New System.Drawing.Point(94, 7)
        Me.cmbLabelDefList.Name = "cmbLabelDefList"
        Me.cmbLabelDefList.Size = New System.Drawing.Size(231, 20)
        Me.cmbLabelDefList.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmdPreview)
        Me.Panel2.Controls.Add(Me.cmdCopy)
        Me.Panel2.Controls.Add(Me.cmbLabelLines)
        Me.Panel2.Controls.Add(Me.cmdDelete)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.txtDefName)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Controls.Add(Me.GroupBox4)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.Label40)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.cmdOK)
        Me.Panel2.Controls.Add(Me.txtTitleWidth)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.txtSpaceHeight)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.txtSpaceWidth)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.txtLabelHeight)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.txtLabelWidth)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.txtMarginT)
        Me.Panel2.Controls.Add(Me.txtMarginL)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txtColNum)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.txtRowNum)
        Me.Panel2.Controls.Add(Me.cmbPaper)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 35)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(794, 483)
        Me.Panel2.TabIndex = 1
        '
        'cmdPreview
        '
        Me.cmdPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPreview.Location = New System.Drawing.Point(670, 270)
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.Size = New System.Drawing.Size(84, 32)
        Me.cmdPreview.TabIndex = 16
        Me.cmdPreview.Text = "印刷プレビュー"
        Me.cmdPreview.UseVisualStyleBackColor = True
        '
        'cmdCopy
        '
        Me.cmdCopy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCopy.Location = New System.Drawing.Point(670, 420)
        Me.cmdCopy.Name = "cmdCopy"
        Me.cmdCopy.Size = New System.Drawing.Size(68, 23)
        Me.cmdCopy.TabIndex = 19
        Me.cmdCopy.Text = "コピー作成"
        Me.cmdCopy.UseVisualStyleBackColor = True
        '
        'cmbLabelLines
        '
        Me.cmbLabelLines.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLabelLines.FormattingEnabled = True
        Me.cmbLabelLines.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cmbLabelLines.Location = New System.Drawing.Point(67, 191)
        Me.cmbLabelLines.Name = "cmbLabelLines"
        Me.cmbLabelLines.Size = New System.Drawing.Size(37, 20)
        Me.cmbLabelLines.TabIndex = 6
        '
        'cmdDelete
        '
        Me.cmdDelete.ForeColor = System.Drawing.Color.Red
        Me.cmdDelete.Location = New System.Drawing.Point(670, 449)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(46, 23)
        Me.cmdDelete.TabIndex = 20
        Me.cmdDelete.Text = "削除"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(12, 13)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(29, 12)
        Me.Label41.TabIndex = 202
        Me.Label41.Text = "名称"
        '
        'txtDefName
        '
        Me.txtDefName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDefName.Location = New System.Drawing.Point(47, 10)
        Me.txtDefName.MaxLength = 40
        Me.txtDefName.Name = "txtDefName"
        Me.txtDefName.Size = New System.Drawing.Size(212, 19)
        Me.txtDefName.TabIndex = 0
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(670, 366)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(85, 35)
        Me.cmdCancel.TabIndex = 18
        Me.cmdCancel.Text = "ｷｬﾝｾﾙ"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 75)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(245, 81)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "ﾋﾝﾄ"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(8, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(231, 50)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "A3をA4に縮小印刷すれば、小さなラベルを作ることができます。縮小印刷をおこなうにはプリンタの自動縮小機能を使うか、プリンタの設定で縮小を指定してください。"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.txtLineWYoko)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.txtLineWTate)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.txtLineWRect)
        Me.GroupBox3.Location = New System.Drawing.Point(170, 157)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(157, 92)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "罫線"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(7, 68)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(93, 12)
        Me.Label34.TabIndex = 130
        Me.Label34.Text = "行区切り罫線太さ"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(130, 67)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(23, 12)
        Me.Label35.TabIndex = 129
        Me.Label35.Text = "mm"
        '
        'txtLineWYoko
        '
        Me.txtLineWYoko.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLineWYoko.Location = New System.Drawing.Point(102, 64)
        Me.txtLineWYoko.MaxLength = 4
        Me.txtLineWYoko.Name = "txtLineWYoko"
        Me.txtLineWYoko.Size = New System.Drawing.Size(25, 19)
        Me.txtLineWYoko.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 43)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(93, 12)
        Me.Label24.TabIndex = 127
        Me.Label24.Text = "縦区切り罫線太さ"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(130, 42)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(23, 12)
        Me.Label33.TabIndex = 126
        Me.Label33.Text = "mm"
        '
        'txtLineWTate
        '
        Me.txtLineWTate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLineWTate.Location = New System.Drawing.Point(102, 39)
        Me.txtLineWTate.MaxLength = 4
        Me.txtLineWTate.Name = "txtLineWTate"
        Me.txtLineWTate.Size = New System.Drawing.Size(25, 19)
        Me.txtLineWTate.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(7, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(73, 12)
        Me.Label22.TabIndex = 124
        Me.Label22.Text = "外枠罫線太さ"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(130, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 12)
        Me.Label23.TabIndex = 123
        Me.Label23.Text = "mm"
        '
        'txtLineWRect
        '
        Me.txtLineWRect.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLineWRect.Location = New System.Drawing.Point(102, 14)
        Me.txtLineWRect.MaxLength = 4
        Me.txtLineWRect.Name = "txtLineWRect"
        Me.txtLineWRect.Size = New System.Drawing.Size(25, 19)
        Me.txtLineWRect.TabIndex = 0
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(387, 182)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(23, 12)
        Me.Label40.TabIndex = 191
        Me.Label40.Text = "mm"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(9, 222)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(50, 12)
        Me.Label21.TabIndex = 196
        Me.Label21.Text = "見出し幅"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(106, 221)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 12)
        Me.Label20.TabIndex = 194
        Me.Label20.Text = "mm"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.lblFontMidashiSize)
        Me.GroupBox2.Controls.Add(Me.lblFontMidashiStyle)
        Me.GroupBox2.Controls.Add(Me.lblFontStyle8)
        Me.GroupBox2.Controls.Add(Me.lblFontStyle7)
        Me.GroupBox2.Controls.Add(Me.lblFontStyle6)
        Me.GroupBox2.Controls.Add(Me.lblFontStyle5)
        Me.GroupBox2.Controls.Add(Me.lblFontStyle4)
        Me.GroupBox2.Controls.Add(Me.lblFontStyle3)
        Me.GroupBox2.Controls.Add(Me.lblFontStyle2)
        Me.GroupBox2.Controls.Add(Me.lblFontStyle1)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.lblFontSize8)
        Me.GroupBox2.Controls.Add(Me.lblFontSize7)
        Me.GroupBox2.Controls.Add(Me.lblFontSize6)
        Me.GroupBox2.Controls.Add(Me.lblFontSize5)
        Me.GroupBox2.Controls.Add(Me.lblFontSize4)
        Me.GroupBox2.Controls.Add(Me.lblFontSize3)
        Me.GroupBox2.Controls.Add(Me.lblFontSize2)
        Me.GroupBox2.Controls.Add(Me.lblFontSize1)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.lblFontL8)
        Me.GroupBox2.Controls.Add(Me.cmdFontL8)
        Me.GroupBox2.Controls.Add(Me.lblFontL7)
        Me.GroupBox2.Controls.Add(Me.cmdFontL7)
        Me.GroupBox2.Controls.Add(Me.lblFontL6)
        Me.GroupBox2.Controls.Add(Me.cmdFontL6)
        Me.GroupBox2.Controls.Add(Me.lblFontL5)
        Me.GroupBox2.Controls.Add(Me.cmdFontL5)
        Me.GroupBox2.Controls.Add(Me.lblFontL4)
        Me.GroupBox2.Controls.Add(Me.cmdFontL4)
        Me.GroupBox2.Controls.Add(Me.lblFontL3)
        Me.GroupBox2.Controls.Add(Me.cmdFontL3)
        Me.GroupBox2.Controls.Add(Me.lblFontL2)
        Me.GroupBox2.Controls.Add(Me.cmdFontL2)
        Me.GroupBox2.Controls.Add(Me.lblFontMidashi)
        Me.GroupBox2.Controls.Add(Me.lblFontL1)
        Me.GroupBox2.Controls.Add(Me.cmdFontMidashi)
        Me.GroupBox2.Controls.Add(Me.cmdFontL1)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.txtTitle8)
        Me.GroupBox2.Controls.Add(Me.cmbLine8L)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.txtTitle7)
        Me.GroupBox2.Controls.Add(Me.cmbLine7L)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.txtTitle6)
        Me.GroupBox2.Controls.Add(Me.cmbLine6L)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.txtTitle5)
        Me.GroupBox2.Controls.Add(Me.cmbLine5L)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.txtTitle4)
        Me.GroupBox2.Controls.Add(Me.cmbLine4L)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.txtTitle3)
        Me.GroupBox2.Controls.Add(Me.cmbLine3L)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.txtTitle2)
        Me.GroupBox2.Controls.Add(Me.cmbLine2L)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.txtTitle1)
        Me.GroupBox2.Controls.Add(Me.cmbLine1L)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 252)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(611, 226)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ラベル項目設定"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(269, 202)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(15, 12)
        Me.Label43.TabIndex = 221
        Me.Label43.Text = "pt"
        '
        'lblFontMidashiSize
        '
        Me.lblFontMidashiSize.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontMidashiSize.Location = New System.Drawing.Point(240, 197)
        Me.lblFontMidashiSize.Name = "lblFontMidashiSize"
        Me.lblFontMidashiSize.Size = New System.Drawing.Size(26, 20)
        Me.lblFontMidashiSize.TabIndex = 220
        '
        'lblFontMidashiStyle
        '
        Me.lblFontMidashiStyle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontMidashiStyle.Location = New System.Drawing.Point(157, 197)
        Me.lblFontMidashiStyle.Name = "lblFontMidashiStyle"
        Me.lblFontMidashiStyle.Size = New System.Drawing.Size(26, 20)
        Me.lblFontMidashiStyle.TabIndex = 219
        Me.lblFontMidashiStyle.Visible = False
        '
        'lblFontStyle8
        '
        Me.lblFontStyle8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontStyle8.Location = New System.Drawing.Point(430, 174)
        Me.lblFontStyle8.Name = "lblFontStyle8"
        Me.lblFontStyle8.Size = New System.Drawing.Size(26, 20)
        Me.lblFontStyle8.TabIndex = 218
        Me.lblFontStyle8.Visible = False
        '
        'lblFontStyle7
        '
        Me.lblFontStyle7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontStyle7.Location = New System.Drawing.Point(430, 154)
        Me.lblFontStyle7.Name = "lblFontStyle7"
        Me.lblFontStyle7.Size = New System.Drawing.Size(26, 20)
        Me.lblFontStyle7.TabIndex = 217
        Me.lblFontStyle7.Visible = False
        '
        'lblFontStyle6
        '
        Me.lblFontStyle6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontStyle6.Location = New System.Drawing.Point(430, 134)
        Me.lblFontStyle6.Name = "lblFontStyle6"
        Me.lblFontStyle6.Size = New System.Drawing.Size(26, 20)
        Me.lblFontStyle6.TabIndex = 216
        Me.lblFontStyle6.Visible = False
        '
        'lblFontStyle5
        '
        Me.lblFontStyle5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontStyle5.Location = New System.Drawing.Point(430, 114)
        Me.lblFontStyle5.Name = "lblFontStyle5"
        Me.lblFontStyle5.Size = New System.Drawing.Size(26, 20)
        Me.lblFontStyle5.TabIndex = 215
        Me.lblFontStyle5.Visible = False
        '
        'lblFontStyle4
        '
        Me.lblFontStyle4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontStyle4.Location = New System.Drawing.Point(430, 94)
        Me.lblFontStyle4.Name = "lblFontStyle4"
        Me.lblFontStyle4.Size = New System.Drawing.Size(26, 20)
        Me.lblFontStyle4.TabIndex = 214
        Me.lblFontStyle4.Visible = False
        '
        'lblFontStyle3
        '
        Me.lblFontStyle3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontStyle3.Location = New System.Drawing.Point(430, 74)
        Me.lblFontStyle3.Name = "lblFontStyle3"
        Me.lblFontStyle3.Size = New System.Drawing.Size(26, 20)
        Me.lblFontStyle3.TabIndex = 213
        Me.lblFontStyle3.Visible = False
        '
        'lblFontStyle2
        '
        Me.lblFontStyle2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontStyle2.Location = New System.Drawing.Point(430, 54)
        Me.lblFontStyle2.Name = "lblFontStyle2"
        Me.lblFontStyle2.Size = New System.Drawing.Size(26, 20)
        Me.lblFontStyle2.TabIndex = 212
        Me.lblFontStyle2.Visible = False
        '
        'lblFontStyle1
        '
        Me.lblFontStyle1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontStyle1.Location = New System.Drawing.Point(430, 34)
        Me.lblFontStyle1.Name = "lblFontStyle1"
        Me.lblFontStyle1.Size = New System.Drawing.Size(26, 20)
        Me.lblFontStyle1.TabIndex = 211
        Me.lblFontStyle1.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(527, 179)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(15, 12)
        Me.Label56.TabIndex = 210
        Me.Label56.Text = "pt"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(527, 159)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(15, 12)
        Me.Label55.TabIndex = 209
        Me.Label55.Text = "pt"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(527, 139)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(15, 12)
        Me.Label54.TabIndex = 208
        Me.Label54.Text = "pt"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(528, 119)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(15, 12)
        Me.Label53.TabIndex = 207
        Me.Label53.Text = "pt"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(527, 99)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(15, 12)
        Me.Label52.TabIndex = 206
        Me.Label52.Text = "pt"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(527, 79)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(15, 12)
        Me.Label51.TabIndex = 205
        Me.Label51.Text = "pt"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(527, 59)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(15, 12)
        Me.Label50.TabIndex = 204
        Me.Label50.Text = "pt"
        '
        'lblFontSize8
        '
        Me.lblFontSize8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontSize8.Location = New System.Drawing.Point(499, 174)
        Me.lblFontSize8.Name = "lblFontSize8"
        Me.lblFontSize8.Size = New System.Drawing.Size(26, 20)
        Me.lblFontSize8.TabIndex = 203
        '
        'lblFontSize7
        '
        Me.lblFontSize7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontSize7.Location = New System.Drawing.Point(499, 154)
        Me.lblFontSize7.Name = "lblFontSize7"
        Me.lblFontSize7.Size = New System.Drawing.Size(26, 20)
        Me.lblFontSize7.TabIndex = 202
        '
        'lblFontSize6
        '
        Me.lblFontSize6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontSize6.Location = New System.Drawing.Point(499, 134)
        Me.lblFontSize6.Name = "lblFontSize6"
        Me.lblFontSize6.Size = New System.Drawing.Size(26, 20)
        Me.lblFontSize6.TabIndex = 201
        '
        'lblFontSize5
        '
        Me.lblFontSize5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontSize5.Location = New System.Drawing.Point(499, 114)
        Me.lblFontSize5.Name = "lblFontSize5"
        Me.lblFontSize5.Size = New System.Drawing.Size(26, 20)
        Me.lblFontSize5.TabIndex = 200
        '
        'lblFontSize4
        '
        Me.lblFontSize4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontSize4.Location = New System.Drawing.Point(499, 94)
        Me.lblFontSize4.Name = "lblFontSize4"
        Me.lblFontSize4.Size = New System.Drawing.Size(26, 20)
        Me.lblFontSize4.TabIndex = 199
        '
        'lblFontSize3
        '
        Me.lblFontSize3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontSize3.Location = New System.Drawing.Point(499, 74)
        Me.lblFontSize3.Name = "lblFontSize3"
        Me.lblFontSize3.Size = New System.Drawing.Size(26, 20)
        Me.lblFontSize3.TabIndex = 198
        '
        'lblFontSize2
        '
        Me.lblFontSize2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontSize2.Location = New System.Drawing.Point(499, 54)
        Me.lblFontSize2.Name = "lblFontSize2"
        Me.lblFontSize2.Size = New System.Drawing.Size(26, 20)
        Me.lblFontSize2.TabIndex = 197
        '
        'lblFontSize1
        '
        Me.lblFontSize1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontSize1.Location = New System.Drawing.Point(499, 34)
        Me.lblFontSize1.Name = "lblFontSize1"
        Me.lblFontSize1.Size = New System.Drawing.Size(26, 20)
        Me.lblFontSize1.TabIndex = 196
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(527, 38)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 12)
        Me.Label19.TabIndex = 195
        Me.Label19.Text = "pt"
        '
        'lblFontL8
        '
        Me.lblFontL8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontL8.Location = New System.Drawing.Point(366, 174)
        Me.lblFontL8.Name = "lblFontL8"
        Me.lblFontL8.Size = New System.Drawing.Size(133, 20)
        Me.lblFontL8.TabIndex = 148
        '
        'cmdFontL8
        '
        Me.cmdFontL8.Location = New System.Drawing.Point(552, 174)
        Me.cmdFontL8.Name = "cmdFontL8"
        Me.cmdFontL8.Size = New System.Drawing.Size(42, 21)
        Me.cmdFontL8.TabIndex = 23
        Me.cmdFontL8.Text = "ﾌｫﾝﾄ"
        Me.cmdFontL8.UseVisualStyleBackColor = True
        '
        'lblFontL7
        '
        Me.lblFontL7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontL7.Location = New System.Drawing.Point(366, 154)
        Me.lblFontL7.Name = "lblFontL7"
        Me.lblFontL7.Size = New System.Drawing.Size(133, 20)
        Me.lblFontL7.TabIndex = 146
        '
        'cmdFontL7
        '
        Me.cmdFontL7.Location = New System.Drawing.Point(552, 154)
        Me.cmdFontL7.Name = "cmdFontL7"
        Me.cmdFontL7.Size = New System.Drawing.Size(42, 21)
        Me.cmdFontL7.TabIndex = 20
        Me.cmdFontL7.Text = "ﾌｫﾝﾄ"
        Me.cmdFontL7.UseVisualStyleBackColor = True
        '
        'lblFontL6
        '
        Me.lblFontL6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontL6.Location = New System.Drawing.Point(366, 134)
        Me.lblFontL6.Name = "lblFontL6"
        Me.lblFontL6.Size = New System.Drawing.Size(133, 20)
        Me.lblFontL6.TabIndex = 144
        '
        'cmdFontL6
        '
        Me.cmdFontL6.Location = New System.Drawing.Point(552, 134)
        Me.cmdFontL6.Name = "cmdFontL6"
        Me.cmdFontL6.Size = New System.Drawing.Size(42, 21)
        Me.cmdFontL6.TabIndex = 17
        Me.cmdFontL6.Text = "ﾌｫﾝﾄ"
        Me.cmdFontL6.UseVisualStyleBackColor = True
        '
        'lblFontL5
        '
        Me.lblFontL5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontL5.Location = New System.Drawing.Point(366, 114)
        Me.lblFontL5.Name = "lblFontL5"
        Me.lblFontL5.Size = New System.Drawing.Size(133, 20)
        Me.lblFontL5.TabIndex = 142
        '
        'cmdFontL5
        '
        Me.cmdFontL5.Location = New System.Drawing.Point(552, 114)
        Me.cmdFontL5.Name = "cmdFontL5"
        Me.cmdFontL5.Size = New System.Drawing.Size(42, 21)
        Me.cmdFontL5.TabIndex = 14
        Me.cmdFontL5.Text = "ﾌｫﾝﾄ"
        Me.cmdFontL5.UseVisualStyleBackColor = True
        '
        'lblFontL4
        '
        Me.lblFontL4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontL4.Location = New System.Drawing.Point(366, 94)
        Me.lblFontL4.Name = "lblFontL4"
        Me.lblFontL4.Size = New System.Drawing.Size(133, 20)
        Me.lblFontL4.TabIndex = 140
        '
        'cmdFontL4
        '
        Me.cmdFontL4.Location = New System.Drawing.Point(552, 94)
        Me.cmdFontL4.Name = "cmdFontL4"
        Me.cmdFontL4.Size = New System.Drawing.Size(42, 21)
        Me.cmdFontL4.TabIndex = 11
        Me.cmdFontL4.Text = "ﾌｫﾝﾄ"
        Me.cmdFontL4.UseVisualStyleBackColor = True
        '
        'lblFontL3
        '
        Me.lblFontL3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontL3.Location = New System.Drawing.Point(366, 74)
        Me.lblFontL3.Name = "lblFontL3"
        Me.lblFontL3.Size = New System.Drawing.Size(133, 20)
        Me.lblFontL3.TabIndex = 138
        '
        'cmdFontL3
        '
        Me.cmdFontL3.Location = New System.Drawing.Point(552, 74)
        Me.cmdFontL3.Name = "cmdFontL3"
        Me.cmdFontL3.Size = New System.Drawing.Size(42, 21)
        Me.cmdFontL3.TabIndex = 8
        Me.cmdFontL3.Text = "ﾌｫﾝﾄ"
        Me.cmdFontL3.UseVisualStyleBackColor = True
        '
        'lblFontL2
        '
        Me.lblFontL2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontL2.Location = New System.Drawing.Point(366, 54)
        Me.lblFontL2.Name = "lblFontL2"
        Me.lblFontL2.Size = New System.Drawing.Size(133, 20)
        Me.lblFontL2.TabIndex = 136
        '
        'cmdFontL2
        '
        Me.cmdFontL2.Location = New System.Drawing.Point(552, 54)
        Me.cmdFontL2.Name = "cmdFontL2"
        Me.cmdFontL2.Size = New System.Drawing.Size(42, 21)
        Me.cmdFontL2.TabIndex = 5
        Me.cmdFontL2.Text = "ﾌｫﾝﾄ"
        Me.cmdFontL2.UseVisualStyleBackColor = True
        '
        'lblFontMidashi
        '
        Me.lblFontMidashi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontMidashi.Location = New System.Drawing.Point(107, 197)
        Me.lblFontMidashi.Name = "lblFontMidashi"
        Me.lblFontMidashi.Size = New System.Drawing.Size(133, 20)
        Me.lblFontMidashi.TabIndex = 134
        '
        'lblFontL1
        '
        Me.lblFontL1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFontL1.Location = New System.Drawing.Point(366, 34)
        Me.lblFontL1.Name = "lblFontL1"
        Me.lblFontL1.Size = New System.Drawing.Size(133, 20)
        Me.lblFontL1.TabIndex = 133
        '
        'cmdFontMidashi
        '
        Me.cmdFontMidashi.Location = New System.Drawing.Point(29, 197)
        Me.cmdFontMidashi.Name = "cmdFontMidashi"
        Me.cmdFontMidashi.Size = New System.Drawing.Size(75, 22)
        Me.cmdFontMidashi.TabIndex = 24
        Me.cmdFontMidashi.Text = "見出しﾌｫﾝﾄ"
        Me.cmdFontMidashi.UseVisualStyleBackColor = True
        '
        'cmdFontL1
        '
        Me.cmdFontL1.Location = New System.Drawing.Point(552, 34)
        Me.cmdFontL1.Name = "cmdFontL1"
        Me.cmdFontL1.Size = New System.Drawing.Size(42, 21)
        Me.cmdFontL1.TabIndex = 2
        Me.cmdFontL1.Text = "ﾌｫﾝﾄ"
        Me.cmdFontL1.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(365, 20)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(55, 12)
        Me.Label38.TabIndex = 122
        Me.Label38.Text = "項目ﾌｫﾝﾄ"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(142, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 105
        Me.Label18.Text = "印字項目"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(53, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 12)
        Me.Label17.TabIndex = 104
        Me.Label17.Text = "見出し"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(9, 178)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 12)
        Me.Label25.TabIndex = 103
        Me.Label25.Text = "行8"
        '
        'txtTitle8
        '
        Me.txtTitle8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTitle8.Location = New System.Drawing.Point(40, 175)
        Me.txtTitle8.MaxLength = 20
        Me.txtTitle8.Name = "txtTitle8"
        Me.txtTitle8.Size = New System.Drawing.Size(58, 19)
        Me.txtTitle8.TabIndex = 21
        '
        'cmbLine8L
        '
        Me.cmbLine8L.DisplayMember = "項目名"
        Me.cmbLine8L.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLine8L.FormattingEnabled = True
        Me.cmbLine8L.Location = New System.Drawing.Point(104, 174)
        Me.cmbLine8L.Name = "cmbLine8L"
        Me.cmbLine8L.Size = New System.Drawing.Size(256, 20)
        Me.cmbLine8L.TabIndex = 22
        Me.cmbLine8L.ValueMember = "ID"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(9, 158)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(23, 12)
        Me.Label26.TabIndex = 99
        Me.Label26.Text = "行7"
        '
        'txtTitle7
        '
        Me.txtTitle7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTitle7.Location = New System.Drawing.Point(40, 155)
        Me.txtTitle7.MaxLength = 20
        Me.txtTitle7.Name = "txtTitle7"
        Me.txtTitle7.Size = New System.Drawing.Size(58, 19)
        Me.txtTitle7.TabIndex = 18
        '
        'cmbLine7L
        '
        Me.cmbLine7L.DisplayMember = "項目名"
        Me.cmbLine7L.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLine7L.FormattingEnabled = True
        Me.cmbLine7L.Location = New System.Drawing.Point(104, 154)
        Me.cmbLine7L.Name = "cmbLine7L"
        Me.cmbLine7L.Size = New System.Drawing.Size(256, 20)
        Me.cmbLine7L.TabIndex = 19
        Me.cmbLine7L.ValueMember = "ID"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(9, 138)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 12)
        Me.Label27.TabIndex = 95
        Me.Label27.Text = "行6"
        '
        'txtTitle6
        '
        Me.txtTitle6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTitle6.Location = New System.Drawing.Point(40, 135)
        Me.txtTitle6.MaxLength = 20
        Me.txtTitle6.Name = "txtTitle6"
        Me.txtTitle6.Size = New System.Drawing.Size(58, 19)
        Me.txtTitle6.TabIndex = 15
        '
        'cmbLine6L
        '
        Me.cmbLine6L.DisplayMember = "項目名"
        Me.cmbLine6L.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLine6L.FormattingEnabled = True
        Me.cmbLine6L.Location = New System.Drawing.Point(104, 134)
        Me.cmbLine6L.Name = "cmbLine6L"
        Me.cmbLine6L.Size = New System.Drawing.Size(256, 20)
        Me.cmbLine6L.TabIndex = 15
        Me.cmbLine6L.ValueMember = "ID"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(9, 118)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 12)
        Me.Label28.TabIndex = 91
        Me.Label28.Text = "行5"
        '
        'txtTitle5
        '
        Me.txtTitle5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTitle5.Location = New System.Drawing.Point(40, 115)
        Me.txtTitle5.MaxLength = 20
        Me.txtTitle5.Name = "txtTitle5"
        Me.txtTitle5.Size = New System.Drawing.Size(58, 19)
        Me.txtTitle5.TabIndex = 12
        '
        'cmbLine5L
        '
        Me.cmbLine5L.DisplayMember = "項目名"
        Me.cmbLine5L.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLine5L.FormattingEnabled = True
        Me.cmbLine5L.Location = New System.Drawing.Point(104, 114)
        Me.cmbLine5L.Name = "cmbLine5L"
        Me.cmbLine5L.Size = New System.Drawing.Size(256, 20)
        Me.cmbLine5L.TabIndex = 13
        Me.cmbLine5L.ValueMember = "ID"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(9, 98)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(23, 12)
        Me.Label29.TabIndex = 87
        Me.Label29.Text = "行4"
        '
        'txtTitle4
        '
        Me.txtTitle4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTitle4.Location = New System.Drawing.Point(40, 95)
        Me.txtTitle4.MaxLength = 20
        Me.txtTitle4.Name = "txtTitle4"
        Me.txtTitle4.Size = New System.Drawing.Size(58, 19)
        Me.txtTitle4.TabIndex = 9
        '
        'cmbLine4L
        '
        Me.cmbLine4L.DisplayMember = "項目名"
        Me.cmbLine4L.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLine4L.FormattingEnabled = True
        Me.cmbLine4L.Location = New System.Drawing.Point(104, 94)
        Me.cmbLine4L.Name = "cmbLine4L"
        Me.cmbLine4L.Size = New System.Drawing.Size(256, 20)
        Me.cmbLine4L.TabIndex = 10
        Me.cmbLine4L.ValueMember = "ID"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(9, 78)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(23, 12)
        Me.Label30.TabIndex = 83
        Me.Label30.Text = "行3"
        '
        'txtTitle3
        '
        Me.txtTitle3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTitle3.Location = New System.Drawing.Point(40, 75)
        Me.txtTitle3.MaxLength = 20
        Me.txtTitle3.Name = "txtTitle3"
        Me.txtTitle3.Size = New System.Drawing.Size(58, 19)
        Me.txtTitle3.TabIndex = 6
        '
        'cmbLine3L
        '
        Me.cmbLine3L.DisplayMember = "項目名"
        Me.cmbLine3L.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLine3L.FormattingEnabled = True
        Me.cmbLine3L.Location = New System.Drawing.Point(104, 74)
        Me.cmbLine3L.Name = "cmbLine3L"
        Me.cmbLine3L.Size = New System.Drawing.Size(256, 20)
        Me.cmbLine3L.TabIndex = 7
        Me.cmbLine3L.ValueMember = "ID"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(9, 58)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(23, 12)
        Me.Label31.TabIndex = 79
        Me.Label31.Text = "行2"
        '
        'txtTitle2
        '
        Me.txtTitle2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTitle2.Location = New System.Drawing.Point(40, 55)
        Me.txtTitle2.MaxLength = 20
        Me.txtTitle2.Name = "txtTitle2"
        Me.txtTitle2.Size = New System.Drawing.Size(58, 19)
        Me.txtTitle2.TabIndex = 3
        '
        'cmbLine2L
        '
        Me.cmbLine2L.DisplayMember = "項目名"
        Me.cmbLine2L.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLine2L.FormattingEnabled = True
        Me.cmbLine2L.Location = New System.Drawing.Point(104, 54)
        Me.cmbLine2L.Name = "cmbLine2L"
        Me.cmbLine2L.Size = New System.Drawing.Size(256, 20)
        Me.cmbLine2L.TabIndex = 4
        Me.cmbLine2L.ValueMember = "ID"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(9, 38)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(23, 12)
        Me.Label32.TabIndex = 75
        Me.Label32.Text = "行1"
        '
        'txtTitle1
        '
        Me.txtTitle1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTitle1.Location = New System.Drawing.Point(40, 35)
        Me.txtTitle1.MaxLength = 20
        Me.txtTitle1.Name = "txtTitle1"
        Me.txtTitle1.Size = New System.Drawing.Size(58, 19)
        Me.txtTitle1.TabIndex = 0
        '
        'cmbLine1L
        '
        Me.cmbLine1L.DisplayMember = "項目名"
        Me.cmbLine1L.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLine1L.FormattingEnabled = True
        Me.cmbLine1L.Location = New System.Drawing.Point(104, 34)
        Me.cmbLine1L.Name = "cmbLine1L"
        Me.cmbLine1L.Size = New System.Drawing.Size(256, 20)
        Me.cmbLine1L.TabIndex = 1
        Me.cmbLine1L.ValueMember = "ID"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(670, 325)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(85, 35)
        Me.cmdOK.TabIndex = 17
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'txtTitleWidth
        '
        Me.txtTitleWidth.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTitleWidth.Location = New System.Drawing.Point(68, 218)
        Me.txtTitleWidth.MaxLength = 5
        Me.txtTitleWidth.Name = "txtTitleWidth"
        Me.txtTitleWidth.Size = New System.Drawing.Size(36, 19)
        Me.txtTitleWidth.TabIndex = 7
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(706, 171)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 12)
        Me.Label15.TabIndex = 186
        Me.Label15.Text = "ﾗﾍﾞﾙ間隔（縦）"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(761, 189)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 12)
        Me.Label16.TabIndex = 185
        Me.Label16.Text = "mm"
        '
        'txtSpaceHeight
        '
        Me.txtSpaceHeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSpaceHeight.Location = New System.Drawing.Point(727, 186)
        Me.txtSpaceHeight.MaxLength = 5
        Me.txtSpaceHeight.Name = "txtSpaceHeight"
        Me.txtSpaceHeight.Size = New System.Drawing.Size(28, 19)
        Me.txtSpaceHeight.TabIndex = 11
        Me.txtSpaceHeight.Text = "20"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(606, 235)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 12)
        Me.Label13.TabIndex = 183
        Me.Label13.Text = "ﾗﾍﾞﾙ間隔（横）"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(724, 235)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 12)
        Me.Label14.TabIndex = 182
        Me.Label14.Text = "mm"
        '
        'txtSpaceWidth
        '
        Me.txtSpaceWidth.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSpaceWidth.Location = New System.Drawing.Point(690, 232)
        Me.txtSpaceWidth.MaxLength = 5
        Me.txtSpaceWidth.Name = "txtSpaceWidth"
        Me.txtSpaceWidth.Size = New System.Drawing.Size(28, 19)
        Me.txtSpaceWidth.TabIndex = 12
        Me.txtSpaceWidth.Text = "30"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(340, 106)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 12)
        Me.Label11.TabIndex = 180
        Me.Label11.Text = "ﾗﾍﾞﾙ高"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(107, 196)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(17, 12)
        Me.Label37.TabIndex = 197
        Me.Label37.Text = "行"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(387, 124)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 12)
        Me.Label12.TabIndex = 179
        Me.Label12.Text = "mm"
        '
        'txtLabelHeight
        '
        Me.txtLabelHeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLabelHeight.Location = New System.Drawing.Point(354, 121)
        Me.txtLabelHeight.MaxLength = 5
        Me.txtLabelHeight.Name = "txtLabelHeight"
        Me.txtLabelHeight.Size = New System.Drawing.Size(28, 19)
        Me.txtLabelHeight.TabIndex = 14
        Me.txtLabelHeight.Text = "30"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(508, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 12)
        Me.Label9.TabIndex = 177
        Me.Label9.Text = "ﾗﾍﾞﾙ幅"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(11, 197)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(57, 12)
        Me.Label36.TabIndex = 195
        Me.Label36.Text = "ラベル行数"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(556, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 12)
        Me.Label10.TabIndex = 176
        Me.Label10.Text = "mm"
        '
        'txtLabelWidth
        '
        Me.txtLabelWidth.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLabelWidth.Location = New System.Drawing.Point(522, 26)
        Me.txtLabelWidth.MaxLength = 5
        Me.txtLabelWidth.Name = "txtLabelWidth"
        Me.txtLabelWidth.Size = New System.Drawing.Size(28, 19)
        Me.txtLabelWidth.TabIndex = 9
        Me.txtLabelWidth.Text = "40"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(723, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 12)
        Me.Label8.TabIndex = 174
        Me.Label8.Text = "上ﾏｰｼﾞﾝ"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(333, 164)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 12)
        Me.Label7.TabIndex = 173
        Me.Label7.Text = "左ﾏｰｼﾞﾝ"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(761, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 12)
        Me.Label6.TabIndex = 172
        Me.Label6.Text = "mm"
        '
        'txtMarginT
        '
        Me.txtMarginT.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMarginT.Location = New System.Drawing.Point(727, 79)
        Me.txtMarginT.MaxLength = 5
        Me.txtMarginT.Name = "txtMarginT"
        Me.txtMarginT.Size = New System.Drawing.Size(28, 19)
        Me.txtMarginT.TabIndex = 10
        Me.txtMarginT.Text = "20"
        '
        'txtMarginL
        '
        Me.txtMarginL.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMarginL.Location = New System.Drawing.Point(353, 179)
        Me.txtMarginL.MaxLength = 5
        Me.txtMarginL.Name = "txtMarginL"
        Me.txtMarginL.Size = New System.Drawing.Size(28, 19)
        Me.txtMarginL.TabIndex = 13
        Me.txtMarginL.Text = "10"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(95, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 169
        Me.Label4.Text = "列×"
        '
        'txtColNum
        '
        Me.txtColNum.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtColNum.Location = New System.Drawing.Point(68, 168)
        Me.txtColNum.MaxLength = 2
        Me.txtColNum.Name = "txtColNum"
        Me.txtColNum.Size = New System.Drawing.Size(24, 19)
        Me.txtColNum.TabIndex = 4
        Me.txtColNum.Text = "2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 167
        Me.Label3.Text = "用紙"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(152, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 166
        Me.Label2.Text = "段"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 171)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 12)
        Me.Label1.TabIndex = 165
        Me.Label1.Text = "ラベル数"
        '
        'txtRowNum
        '
        Me.txtRowNum.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRowNum.Location = New System.Drawing.Point(124, 167)
        Me.txtRowNum.MaxLength = 2
        Me.txtRowNum.Name = "txtRowNum"
        Me.txtRowNum.Size = New System.Drawing.Size(25, 19)
        Me.txtRowNum.TabIndex = 5
        Me.txtRowNum.Text = "3"
        '
        'cmbPaper
        '
        Me.cmbPaper.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPaper.FormattingEnabled = True
        Me.cmbPaper.Items.AddRange(New Object() {"A4", "A3"})
        Me.cmbPaper.Location = New System.Drawing.Point(47, 40)
        Me.cmbPaper.Name = "cmbPaper"
        Me.cmbPaper.Size = New System.Drawing.Size(80, 20)
        Me.cmbPaper.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radYoko)
        Me.GroupBox1.Controls.Add(Me.radTate)
        Me.GroupBox1.Location = New System.Drawing.Point(133, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(95, 37)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "向き"
        '
        'radYoko
        '
        Me.radYoko.AutoSize = True
        Me.radYoko.Location = New System.Drawing.Point(54, 15)
        Me.radYoko.Name = "radYoko"
        Me.radYoko.Size = New System.Drawing.Size(35, 16)
        Me.radYoko.TabIndex = 1
        Me.radYoko.Text = "横"
        Me.radYoko.UseVisualStyleBackColor = True
        '
        'radTate
        '
        Me.radTate.AutoSize = True
        Me.radTate.Checked = True
        Me.radTate.Location = New System.Drawing.Point(13, 15)
        Me.radTate.Name = "radTate"
        Me.radTate.Size = New System.Drawing.Size(35, 16)
        Me.radTate.TabIndex = 0
        Me.radTate.TabStop = True
        Me.radTate.Text = "縦"
        Me.radTate.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Label
        Me.PictureBox1.Location = New System.Drawing.Point(388, 37)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(333, 192)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 190
        Me.PictureBox1.TabStop = False
        '
        'SpecimenDataSet
        '
        Me.SpecimenDataSet.DataSetName = "SpecimenDataSet"
        Me.SpecimenDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BS_M印字項目
        '
        Me.BS_M印字項目.DataMember = "M印字項目"
        Me.BS_M印字項目.DataSource = Me.SpecimenDataSet
        Me.BS_M印字項目.Sort = "表示順"
        '
        'M印字項目TableAdapter
        '
        Me.M印字項目TableAdapter.ClearBeforeFill = True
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
        'LabelDefForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 518)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LabelDefForm"
        Me.Text = "標本ラベル定義"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecimenDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
