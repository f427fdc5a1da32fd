Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.lblMark1 = New System.Windows.Forms.Label
        Me.lblMark2 = New System.Windows.Forms.Label
        Me.lblMark3 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.終了EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.印刷DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.標本ラベルLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.分類別時代別集計表BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.表示DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.サムネイル画面SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ﾂｰﾙTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.データバックアップBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.データの復旧RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.標本データのﾃｷｽﾄ出力CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.旧版ﾃﾞｰﾀからの移行MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.選択マークの一括設定SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.設定SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.標本ラベル定義LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.環境設定EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.分類登録ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.時代区分登録ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.都道府県国登録PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.自治体ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.属登録GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.種登録SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.産地登録ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.トピックの検索HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripEditGen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripEditSpc = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripEditSource = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabelPrint = New System.Windows.Forms.ToolStripButton
        Me.BN_D化石リスト = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BS_D化石リスト = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpecimenDataSet = New SpecimenManager.SpecimenDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.txtNumber = New System.Windows.Forms.TextBox
        Me.D化石リストTableAdapter = New SpecimenManager.SpecimenDataSetTableAdapters.D化石リストTableAdapter
        Me.txtCollDate = New System.Windows.Forms.TextBox
        Me.grpInfo = New System.Windows.Forms.GroupBox
        Me.cmdPicSelect = New System.Windows.Forms.Button
        Me.cmdOrgPic = New System.Windows.Forms.Button
        Me.txtPicPath = New System.Windows.Forms.TextBox
        Me.picSpecies = New System.Windows.Forms.PictureBox
        Me.radPicture3 = New System.Windows.Forms.RadioButton
        Me.radPicture2 = New System.Windows.Forms.RadioButton
        Me.radPicture1 = New System.Windows.Forms.RadioButton
        Me.chkMark3 = New System.Windows.Forms.CheckBox
        Me.chkMark2 = New System.Windows.Forms.CheckBox
        Me.chkMark1 = New System.Windows.Forms.CheckBox
        Me.txtComment = New System.Windows.Forms.TextBox
        Me.txtCharactor = New System.Windows.Forms.TextBox
        Me.txtCollector = New System.Windows.Forms.TextBox
        Me.txtSize = New System.Windows.Forms.TextBox
        Me.cmbSource = New System.Windows.Forms.ComboBox
        Me.BS_M産地 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtSourceDetail = New System.Windows.Forms.TextBox
        Me.cmbSpecies = New System.Windows.Forms.ComboBox
        Me.BS_M種名 = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbGenera = New System.Windows.Forms.ComboBox
        Me.BS_M属名 = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbTaxon = New System.Windows.Forms.ComboBox
        Me.BS_M分類 = New System.Windows.Forms.BindingSource(Me.components)
        Me.M分類TableAdapter = New SpecimenManager.SpecimenDataSetTableAdapters.M分類TableAdapter
        Me.btnFilterOpen = New System.Windows.Forms.Button
        Me.M産地TableAdapter = New SpecimenManager.SpecimenDataSetTableAdapters.M産地TableAdapter
        Me.M属名TableAdapter = New SpecimenManager.SpecimenDataSetTableAdapters.M属名TableAdapter
        Me.M種名TableAdapter = New SpecimenManager.SpecimenDataSetTableAdapters.M種名TableAdapter
        Me.btnUndo = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblSpcInfo1 = New System.Windows.Forms.Label
        Me.lblSpcInfo3 = New System.Windows.Forms.Label
        Me.lblSpcInfo4 = New System.Windows.Forms.Label
        Me.cmdNewNumber = New System.Windows.Forms.Button
        Me.データベースの最適化DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.BN_D化石リスト, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BN_D化石リスト.SuspendLayout()
        CType(Me.SpecimenDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInfo.SuspendLayout()
        CType(Me.picSpecies, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Maroon
        Label1.Location = New System.Drawing.Point(19, 63)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(53, 12)
        Label1.TabIndex = 6
        Label1.Text = "整理番号"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(246, 63)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(41, 12)
        Label2.TabIndex = 7
        Label2.Text = "採集日"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(400, 16)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(33, 12)
        Label16.TabIndex = 37
        Label16.Text = "ﾌｧｲﾙ"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(408, 76)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(29, 12)
        Label15.TabIndex = 34
        Label15.Text = "画像"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(417, 169)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(11, 12)
        Label14.TabIndex = 33
        Label14.Text = "3"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(417, 138)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(11, 12)
        Label13.TabIndex = 32
        Label13.Text = "2"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(417, 107)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(11, 12)
        Label12.TabIndex = 31
        Label12.Text = "1"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(31, 246)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(29, 12)
        Label11.TabIndex = 17
        Label11.Text = "備考"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(7, 198)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(53, 12)
        Label10.TabIndex = 16
        Label10.Text = "産状特徴"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(19, 173)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(41, 12)
        Label9.TabIndex = 15
        Label9.Text = "採集者"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(26, 148)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(34, 12)
        Label8.TabIndex = 14
        Label8.Text = "大きさ"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(7, 123)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(53, 12)
        Label7.TabIndex = 13
        Label7.Text = "産地詳細"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(32, 97)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(29, 12)
        Label6.TabIndex = 12
        Label6.Text = "産地"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(31, 71)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(29, 12)
        Label5.TabIndex = 11
        Label5.Text = "種名"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(31, 45)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(29, 12)
        Label4.TabIndex = 10
        Label4.Text = "属名"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(31, 19)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(29, 12)
        Label3.TabIndex = 8
        Label3.Text = "分類"
        '
        'lblMark1
        '
        Me.lblMark1.AutoSize = True
        Me.lblMark1.Location = New System.Drawing.Point(85, 292)
        Me.lblMark1.Name = "lblMark1"
        Me.lblMark1.Size = New System.Drawing.Size(62, 12)
        Me.lblMark1.TabIndex = 24
        Me.lblMark1.Text = "選択マーク1"
        '
        'lblMark2
        '
        Me.lblMark2.AutoSize = True
        Me.lblMark2.Location = New System.Drawing.Point(171, 292)
        Me.lblMark2.Name = "lblMark2"
        Me.lblMark2.Size = New System.Drawing.Size(62, 12)
        Me.lblMark2.TabIndex = 25
        Me.lblMark2.Text = "選択マーク2"
        '
        'lblMark3
        '
        Me.lblMark3.AutoSize = True
        Me.lblMark3.Location = New System.Drawing.Point(260, 292)
        Me.lblMark3.Name = "lblMark3"
        Me.lblMark3.Size = New System.Drawing.Size(62, 12)
        Me.lblMark3.TabIndex = 26
        Me.lblMark3.Text = "選択マーク3"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.印刷DToolStripMenuItem, Me.表示DToolStripMenuItem, Me.ﾂｰﾙTToolStripMenuItem, Me.設定SToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(671, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.終了EToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '終了EToolStripMenuItem
        '
        Me.終了EToolStripMenuItem.Name = "終了EToolStripMenuItem"
        Me.終了EToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.終了EToolStripMenuItem.Text = "終了(&E)"
        '
        '印刷DToolStripMenuItem
        '
        Me.印刷DToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.標本ラベルLToolStripMenuItem, Me.分類別時代別集計表BToolStripMenuItem})
        Me.印刷DToolStripMenuItem.Name = "印刷DToolStripMenuItem"
        Me.印刷DToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.印刷DToolStripMenuItem.Text = "印刷(&P)"
        '
        '標本ラベルLToolStripMenuItem
        '
        Me.標本ラベルLToolStripMenuItem.Name = "標本ラベルLToolStripMenuItem"
        Me.標本ラベルLToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.標本ラベルLToolStripMenuItem.Text = "標本ラベル(&L)"
        '
        '分類別時代別集計表BToolStripMenuItem
        '
        Me.分類別時代別集計表BToolStripMenuItem.Name = "分類別時代別集計表BToolStripMenuItem"
        Me.分類別時代別集計表BToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.分類別時代別集計表BToolStripMenuItem.Text = "分類別時代別集計表(&B)"
        '
        '表示DToolStripMenuItem
        '
        Me.表示DToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.サムネイル画面SToolStripMenuItem})
        Me.表示DToolStripMenuItem.Name = "表示DToolStripMenuItem"
        Me.表示DToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.表示DToolStripMenuItem.Text = "表示(&D)"
        '
        'サムネイル画面SToolStripMenuItem
        '
        Me.サムネイル画面SToolStripMenuItem.Name = "サムネイル画面SToolStripMenuItem"
        Me.サムネイル画面SToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.サムネイル画面SToolStripMenuItem.Text = "サムネイル画面(&S)"
        '
        'ﾂｰﾙTToolStripMenuItem
        '
        Me.ﾂｰﾙTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.データバックアップBToolStripMenuItem, Me.データの復旧RToolStripMenuItem, Me.標本データのﾃｷｽﾄ出力CToolStripMenuItem, Me.ToolStripSeparator6, Me.旧版ﾃﾞｰﾀからの移行MToolStripMenuItem, Me.ToolStripSeparator7, Me.選択マークの一括設定SToolStripMenuItem, Me.ToolStripSeparator8, Me.データベースの最適化DToolStripMenuItem})
        Me.ﾂｰﾙTToolStripMenuItem.Name = "ﾂｰﾙTToolStripMenuItem"
        Me.ﾂｰﾙTToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ﾂｰﾙTToolStripMenuItem.Text = "ﾂｰﾙ(&T)"
        '
        'データバックアップBToolStripMenuItem
        '
        Me.データバックアップBToolStripMenuItem.Name = "データバックアップBToolStripMenuItem"
        Me.データバックアップBToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.データバックアップBToolStripMenuItem.Text = "データバックアップ(&B)"
        Me.データバックアップBToolStripMenuItem.ToolTipText = "障害に備えてデータのコピーを作成します"
        '
        'データの復旧RToolStripMenuItem
        '
        Me.データの復旧RToolStripMenuItem.Name = "データの復旧RToolStripMenuItem"
        Me.データの復旧RToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.データの復旧RToolStripMenuItem.Text = "データの復旧(&R)"
        Me.データの復旧RToolStripMenuItem.ToolTipText = "バックアップﾃﾞｰﾀを使ってデータを復旧します"
        '
        '標本データのﾃｷｽﾄ出力CToolStripMenuItem
        '
        Me.標本データのﾃｷｽﾄ出力CToolStripMenuItem.Name = "標本データのﾃｷｽﾄ出力CToolStripMenuItem"
        Me.標本データのﾃｷｽﾄ出力CToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.標本データのﾃｷｽﾄ出力CToolStripMenuItem.Text = "標本データのﾃｷｽﾄ出力(&C)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(198, 6)
        '
        '旧版ﾃﾞｰﾀからの移行MToolStripMenuItem
        '
        Me.旧版ﾃﾞｰﾀからの移行MToolStripMenuItem.Name = "旧版ﾃﾞｰﾀからの移行MToolStripMenuItem"
        Me.旧版ﾃﾞｰﾀからの移行MToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.旧版ﾃﾞｰﾀからの移行MToolStripMenuItem.Text = "旧版ﾃﾞｰﾀからの移行(&M)"
        Me.旧版ﾃﾞｰﾀからの移行MToolStripMenuItem.ToolTipText = "旧標本管理システムのデータを取り込みます"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(198, 6)
        '
        '選択マークの一括設定SToolStripMenuItem
        '
        Me.選択マークの一括設定SToolStripMenuItem.Name = "選択マークの一括設定SToolStripMenuItem"
        Me.選択マークの一括設定SToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.選択マークの一括設定SToolStripMenuItem.Text = "選択マークの一括設定(&S)"
        '
        '設定SToolStripMenuItem
        '
        Me.設定SToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.標本ラベル定義LToolStripMenuItem, Me.ToolStripSeparator1, Me.環境設定EToolStripMenuItem, Me.ToolStripSeparator2, Me.分類登録ToolStripMenuItem, Me.時代区分登録ToolStripMenuItem, Me.都道府県国登録PToolStripMenuItem, Me.自治体ToolStripMenuItem, Me.ToolStripSeparator4, Me.属登録GToolStripMenuItem, Me.種登録SToolStripMenuItem, Me.産地登録ToolStripMenuItem})
        Me.設定SToolStripMenuItem.Name = "設定SToolStripMenuItem"
        Me.設定SToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.設定SToolStripMenuItem.Text = "設定(&S)"
        '
        '標本ラベル定義LToolStripMenuItem
        '
        Me.標本ラベル定義LToolStripMenuItem.Name = "標本ラベル定義LToolStripMenuItem"
        Me.標本ラベル定義LToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.標本ラベル定義LToolStripMenuItem.Text = "標本ラベル定義(&L)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(182, 6)
        '
        '環境設定EToolStripMenuItem
        '
        Me.環境設定EToolStripMenuItem.Name = "環境設定EToolStripMenuItem"
        Me.環境設定EToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.環境設定EToolStripMenuItem.Text = "環境設定(&E)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(182, 6)
        '
        '分類登録ToolStripMenuItem
        '
        Me.分類登録ToolStripMenuItem.Name = "分類登録ToolStripMenuItem"
        Me.分類登録ToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.分類登録ToolStripMenuItem.Text = "分類登録(&T)"
        '
        '時代区分登録ToolStripMenuItem
        '
        Me.時代区分登録ToolStripMenuItem.Name = "時代区分登録ToolStripMenuItem"
        Me.時代区分登録ToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.時代区分登録ToolStripMenuItem.Text = "時代区分登録(&A)"
        '
        '都道府県国登録PToolStripMenuItem
        '
        Me.都道府県国登録PToolStripMenuItem.Name = "都道府県国登録PToolStripMenuItem"
        Me.都道府県国登録PToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.都道府県国登録PToolStripMenuItem.Text = "都道府県／国 登録(&P)"
        '
        '自治体ToolStripMenuItem
        '
        Me.自治体ToolStripMenuItem.Name = "自治体ToolStripMenuItem"
        Me.自治体ToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.自治体ToolStripMenuItem.Text = "自治体登録(&M)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(182, 6)
        '
        '属登録GToolStripMenuItem
        '
        Me.属登録GToolStripMenuItem.Name = "属登録GToolStripMenuItem"
        Me.属登録GToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.属登録GToolStripMenuItem.Text = "属登録(&G)"
        '
        '種登録SToolStripMenuItem
        '
        Me.種登録SToolStripMenuItem.Name = "種登録SToolStripMenuItem"
        Me.種登録SToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.種登録SToolStripMenuItem.Text = "種登録(&S)"
        '
        '産地登録ToolStripMenuItem
        '
        Me.産地登録ToolStripMenuItem.Name = "産地登録ToolStripMenuItem"
        Me.産地登録ToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.産地登録ToolStripMenuItem.Text = "産地登録(&B)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.トピックの検索HToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'トピックの検索HToolStripMenuItem
        '
        Me.トピックの検索HToolStripMenuItem.Name = "トピックの検索HToolStripMenuItem"
        Me.トピックの検索HToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.トピックの検索HToolStripMenuItem.Text = "トピックの検索(&H)"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripEditGen, Me.ToolStripEditSpc, Me.ToolStripSeparator3, Me.ToolStripEditSource, Me.ToolStripSeparator5, Me.ToolStripLabelPrint})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(671, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripEditGen
        '
        Me.ToolStripEditGen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripEditGen.Image = CType(resources.GetObject("ToolStripEditGen.Image"), System.Drawing.Image)
        Me.ToolStripEditGen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripEditGen.Name = "ToolStripEditGen"
        Me.ToolStripEditGen.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripEditGen.Text = "属登録"
        Me.ToolStripEditGen.ToolTipText = "属を登録します"
        '
        'ToolStripEditSpc
        '
        Me.ToolStripEditSpc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripEditSpc.Image = CType(resources.GetObject("ToolStripEditSpc.Image"), System.Drawing.Image)
        Me.ToolStripEditSpc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripEditSpc.Name = "ToolStripEditSpc"
        Me.ToolStripEditSpc.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripEditSpc.Text = "種登録"
        Me.ToolStripEditSpc.ToolTipText = "種を登録します"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripEditSource
        '
        Me.ToolStripEditSource.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripEditSource.Image = CType(resources.GetObject("ToolStripEditSource.Image"), System.Drawing.Image)
        Me.ToolStripEditSource.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripEditSource.Name = "ToolStripEditSource"
        Me.ToolStripEditSource.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripEditSource.Text = "産地登録"
        Me.ToolStripEditSource.ToolTipText = "産地を登録します"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabelPrint
        '
        Me.ToolStripLabelPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripLabelPrint.Image = CType(resources.GetObject("ToolStripLabelPrint.Image"), System.Drawing.Image)
        Me.ToolStripLabelPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripLabelPrint.Name = "ToolStripLabelPrint"
        Me.ToolStripLabelPrint.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripLabelPrint.Text = "標本ラベル印刷"
        Me.ToolStripLabelPrint.ToolTipText = "標本ラベルを印刷します"
        '
        'BN_D化石リスト
        '
        Me.BN_D化石リスト.AddNewItem = Nothing
        Me.BN_D化石リスト.BindingSource = Me.BS_D化石リスト
        Me.BN_D化石リスト.CountItem = Me.BindingNavigatorCountItem
        Me.BN_D化石リスト.DeleteItem = Nothing
        Me.BN_D化石リスト.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BN_D化石リスト.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.BN_D化石リスト.Location = New System.Drawing.Point(0, 493)
        Me.BN_D化石リスト.MoveFirstItem = Nothing
        Me.BN_D化石リスト.MoveLastItem = Nothing
        Me.BN_D化石リスト.MoveNextItem = Nothing
        Me.BN_D化石リスト.MovePreviousItem = Nothing
        Me.BN_D化石リスト.Name = "BN_D化石リスト"
        Me.BN_D化石リスト.PositionItem = Nothing
        Me.BN_D化石リスト.Size = New System.Drawing.Size(671, 25)
        Me.BN_D化石リスト.TabIndex = 100
        Me.BN_D化石リスト.Text = "BindingNavigator1"
        '
        'BS_D化石リスト
        '
        Me.BS_D化石リスト.DataMember = "D化石リスト"
        Me.BS_D化石リスト.DataSource = Me.SpecimenDataSet
        Me.BS_D化石リスト.Sort = "整理番号"
        '
        'SpecimenDataSet
        '
        Me.SpecimenDataSet.DataSetName = "SpecimenDataSet"
        Me.SpecimenDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(27, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 19)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "新しい標本を追加します"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "この標本を削除します"
        '
        'txtNumber
        '
        Me.txtNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BS_D化石リスト, "整理番号", True))
        Me.txtNumber.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNumber.Location = New System.Drawing.Point(78, 60)
        Me.txtNumber.MaxLength = 11
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Size = New System.Drawing.Size(83, 19)
        Me.txtNumber.TabIndex = 5
        '
        'D化石リストTableAdapter
        '
        Me.D化石リストTableAdapter.ClearBeforeFill = True
        '
        'txtCollDate
        '
        Me.txtCollDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCollDate.Location = New System.Drawing.Point(293, 60)
        Me.txtCollDate.MaxLength = 10
        Me.txtCollDate.Name = "txtCollDate"
        Me.txtCollDate.Size = New System.Drawing.Size(72, 19)
        Me.txtCollDate.TabIndex = 6
        '
        'grpInfo
        '
        Me.grpInfo.Controls.Add(Me.cmdPicSelect)
        Me.grpInfo.Controls.Add(Me.cmdOrgPic)
        Me.grpInfo.Controls.Add(Label16)
        Me.grpInfo.Controls.Add(Me.txtPicPath)
        Me.grpInfo.Controls.Add(Me.picSpecies)
        Me.grpInfo.Controls.Add(Label15)
        Me.grpInfo.Controls.Add(Label14)
        Me.grpInfo.Controls.Add(Label13)
        Me.grpInfo.Controls.Add(Label12)
        Me.grpInfo.Controls.Add(Me.radPicture3)
        Me.grpInfo.Controls.Add(Me.radPicture2)
        Me.grpInfo.Controls.Add(Me.radPicture1)
        Me.grpInfo.Controls.Add(Me.lblMark3)
        Me.grpInfo.Controls.Add(Me.chkMark3)
        Me.grpInfo.Controls.Add(Me.lblMark2)
        Me.grpInfo.Controls.Add(Me.chkMark2)
        Me.grpInfo.Controls.Add(Me.lblMark1)
        Me.grpInfo.Controls.Add(Me.chkMark1)
        Me.grpInfo.Controls.Add(Me.txtComment)
        Me.grpInfo.Controls.Add(Me.txtCharactor)
        Me.grpInfo.Controls.Add(Me.txtCollector)
        Me.grpInfo.Controls.Add(Me.txtSize)
        Me.grpInfo.Controls.Add(Me.cmbSource)
        Me.grpInfo.Controls.Add(Me.txtSourceDetail)
        Me.grpInfo.Controls.Add(Me.cmbSpecies)
        Me.grpInfo.Controls.Add(Label11)
        Me.grpInfo.Controls.Add(Label10)
        Me.grpInfo.Controls.Add(Label9)
        Me.grpInfo.Controls.Add(Label8)
        Me.grpInfo.Controls.Add(Label7)
        Me.grpInfo.Controls.Add(Label6)
        Me.grpInfo.Controls.Add(Label5)
        Me.grpInfo.Controls.Add(Label4)
        Me.grpInfo.Controls.Add(Me.cmbGenera)
        Me.grpInfo.Controls.Add(Label3)
        Me.grpInfo.Controls.Add(Me.cmbTaxon)
        Me.grpInfo.Location = New System.Drawing.Point(12, 83)
        Me.grpInfo.Name = "grpInfo"
        Me.grpInfo.Size = New System.Drawing.Size(645, 312)
        Me.grpInfo.TabIndex = 10
        Me.grpInfo.TabStop = False
        '
        'cmdPicSelect
        '
        Me.cmdPicSelect.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdPicSelect.Location = New System.Drawing.Point(602, 13)
        Me.cmdPicSelect.Name = "cmdPicSelect"
        Me.cmdPicSelect.Size = New System.Drawing.Size(37, 19)
        Me.cmdPicSelect.TabIndex = 20
        Me.cmdPicSelect.Text = "選択"
        Me.cmdPicSelect.UseVisualStyleBackColor = True
        '
        'cmdOrgPic
        '
        Me.cmdOrgPic.Location = New System.Drawing.Point(396, 34)
        Me.cmdOrgPic.Name = "cmdOrgPic"
        Me.cmdOrgPic.Size = New System.Drawing.Size(37, 27)
        Me.cmdOrgPic.TabIndex = 21
        Me.cmdOrgPic.Text = "原寸"
        Me.cmdOrgPic.UseVisualStyleBackColor = True
        '
        'txtPicPath
        '
        Me.txtPicPath.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPicPath.Location = New System.Drawing.Point(434, 13)
        Me.txtPicPath.MaxLength = 256
        Me.txtPicPath.Name = "txtPicPath"
        Me.txtPicPath.Size = New System.Drawing.Size(168, 19)
        Me.txtPicPath.TabIndex = 19
        '
        'picSpecies
        '
        Me.picSpecies.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picSpecies.Location = New System.Drawing.Point(434, 34)
        Me.picSpecies.Name = "picSpecies"
        Me.picSpecies.Size = New System.Drawing.Size(200, 150)
        Me.picSpecies.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSpecies.TabIndex = 35
        Me.picSpecies.TabStop = False
        '
        'radPicture3
        '
        Me.radPicture3.AutoSize = True
        Me.radPicture3.Location = New System.Drawing.Point(414, 153)
        Me.radPicture3.Name = "radPicture3"
        Me.radPicture3.Size = New System.Drawing.Size(14, 13)
        Me.radPicture3.TabIndex = 24
        Me.radPicture3.UseVisualStyleBackColor = True
        '
        'radPicture2
        '
        Me.radPicture2.AutoSize = True
        Me.radPicture2.Location = New System.Drawing.Point(414, 122)
        Me.radPicture2.Name = "radPicture2"
        Me.radPicture2.Size = New System.Drawing.Size(14, 13)
        Me.radPicture2.TabIndex = 23
        Me.radPicture2.UseVisualStyleBackColor = True
        '
        'radPicture1
        '
        Me.radPicture1.AutoSize = True
        Me.radPicture1.Checked = True
        Me.radPicture1.Location = New System.Drawing.Point(414, 91)
        Me.radPicture1.Name = "radPicture1"
        Me.radPicture1.Size = New System.Drawing.Size(14, 13)
        Me.radPicture1.TabIndex = 22
        Me.radPicture1.TabStop = True
        Me.radPicture1.UseVisualStyleBackColor = True
        '
        'chkMark3
        '
        Me.chkMark3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BS_D化石リスト, "選択マーク3", True))
        Me.chkMark3.Location = New System.Drawing.Point(241, 287)
        Me.chkMark3.Name = "chkMark3"
        Me.chkMark3.Size = New System.Drawing.Size(13, 24)
        Me.chkMark3.TabIndex = 18
        '
        'chkMark2
        '
        Me.chkMark2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BS_D化石リスト, "選択マーク2", True))
        Me.chkMark2.Location = New System.Drawing.Point(155, 287)
        Me.chkMark2.Name = "chkMark2"
        Me.chkMark2.Size = New System.Drawing.Size(19, 24)
        Me.chkMark2.TabIndex = 17
        '
        'chkMark1
        '
        Me.chkMark1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BS_D化石リスト, "選択マーク1", True))
        Me.chkMark1.Location = New System.Drawing.Point(66, 287)
        Me.chkMark1.Name = "chkMark1"
        Me.chkMark1.Size = New System.Drawing.Size(21, 24)
        Me.chkMark1.TabIndex = 16
        '
        'txtComment
        '
        Me.txtComment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BS_D化石リスト, "備考", True))
        Me.txtComment.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtComment.Location = New System.Drawing.Point(66, 243)
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComment.Size = New System.Drawing.Size(568, 42)
        Me.txtComment.TabIndex = 15
        '
        'txtCharactor
        '
        Me.txtCharactor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BS_D化石リスト, "産状特徴", True))
        Me.txtCharactor.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCharactor.Location = New System.Drawing.Point(66, 195)
        Me.txtCharactor.Multiline = True
        Me.txtCharactor.Name = "txtCharactor"
        Me.txtCharactor.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCharactor.Size = New System.Drawing.Size(568, 42)
        Me.txtCharactor.TabIndex = 14
        '
        'txtCollector
        '
        Me.txtCollector.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BS_D化石リスト, "採取者", True))
        Me.txtCollector.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCollector.Location = New System.Drawing.Point(66, 170)
        Me.txtCollector.MaxLength = 20
        Me.txtCollector.Name = "txtCollector"
        Me.txtCollector.Size = New System.Drawing.Size(310, 19)
        Me.txtCollector.TabIndex = 13
        '
        'txtSize
        '
        Me.txtSize.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BS_D化石リスト, "大きさ", True))
        Me.txtSize.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSize.Location = New System.Drawing.Point(66, 145)
        Me.txtSize.MaxLength = 50
        Me.txtSize.Name = "txtSize"
        Me.txtSize.Size = New System.Drawing.Size(310, 19)
        Me.txtSize.TabIndex = 12
        '
        'cmbSource
        '
        Me.cmbSource.DataSource = Me.BS_M産地
        Me.cmbSource.DisplayMember = "産地名称"
        Me.cmbSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSource.FormattingEnabled = True
        Me.cmbSource.Location = New System.Drawing.Point(66, 94)
        Me.cmbSource.Name = "cmbSource"
        Me.cmbSource.Size = New System.Drawing.Size(310, 20)
        Me.cmbSource.TabIndex = 10
        Me.cmbSource.ValueMember = "産地コード"
        '
        'BS_M産地
        '
        Me.BS_M産地.DataMember = "M産地"
        Me.BS_M産地.DataSource = Me.SpecimenDataSet
        Me.BS_M産地.Sort = "産地コード"
        '
        'txtSourceDetail
        '
        Me.txtSourceDetail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BS_D化石リスト, "産出場所詳細", True))
        Me.txtSourceDetail.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSourceDetail.Location = New System.Drawing.Point(66, 120)
        Me.txtSourceDetail.MaxLength = 50
        Me.txtSourceDetail.Name = "txtSourceDetail"
        Me.txtSourceDetail.Size = New System.Drawing.Size(310, 19)
        Me.txtSourceDetail.TabIndex = 11
        '
        'cmbSpecies
        '
        Me.cmbSpecies.DataSource = Me.BS_M種名
        Me.cmbSpecies.DisplayMember = "表示名"
        Me.cmbSpecies.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpecies.FormattingEnabled = True
        Me.cmbSpecies.Location = New System.Drawing.Point(66, 68)
        Me.cmbSpecies.Name = "cmbSpecies"
        Me.cmbSpecies.Size = New System.Drawing.Size(310, 20)
        Me.cmbSpecies.TabIndex = 9
        Me.cmbSpecies.ValueMember = "種CD"
        '
        'BS_M種名
        '
        Me.BS_M種名.DataMember = "M種名"
        Me.BS_M種名.DataSource = Me.SpecimenDataSet
        Me.BS_M種名.Filter = "種CD=-1"
        Me.BS_M種名.Sort = "学名"
        '
        'cmbGenera
        '
        Me.cmbGenera.DataSource = Me.BS_M属名
        Me.cmbGenera.DisplayMember = "表示名"
        Me.cmbGenera.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGenera.FormattingEnabled = True
        Me.cmbGenera.Location = New System.Drawing.Point(66, 42)
        Me.cmbGenera.Name = "cmbGenera"
        Me.cmbGenera.Size = New System.Drawing.Size(310, 20)
        Me.cmbGenera.TabIndex = 8
        Me.cmbGenera.ValueMember = "属CD"
        '
        'BS_M属名
        '
        Me.BS_M属名.DataMember = "M属名"
        Me.BS_M属名.DataSource = Me.SpecimenDataSet
        Me.BS_M属名.Filter = "属CD=-1"
        Me.BS_M属名.Sort = "学名"
        '
        'cmbTaxon
        '
        Me.cmbTaxon.DataSource = Me.BS_M分類
        Me.cmbTaxon.DisplayMember = "表示名"
        Me.cmbTaxon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTaxon.FormattingEnabled = True
        Me.cmbTaxon.Location = New System.Drawing.Point(66, 16)
        Me.cmbTaxon.Name = "cmbTaxon"
        Me.cmbTaxon.Size = New System.Drawing.Size(310, 20)
        Me.cmbTaxon.TabIndex = 7
        Me.cmbTaxon.ValueMember = "分類CD"
        '
        'BS_M分類
        '
        Me.BS_M分類.DataMember = "M分類"
        Me.BS_M分類.DataSource = Me.SpecimenDataSet
        Me.BS_M分類.Filter = ""
        Me.BS_M分類.Sort = "分類CD"
        '
        'M分類TableAdapter
        '
        Me.M分類TableAdapter.ClearBeforeFill = True
        '
        'btnFilterOpen
        '
        Me.btnFilterOpen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFilterOpen.Location = New System.Drawing.Point(506, 57)
        Me.btnFilterOpen.Name = "btnFilterOpen"
        Me.btnFilterOpen.Size = New System.Drawing.Size(78, 27)
        Me.btnFilterOpen.TabIndex = 8
        Me.btnFilterOpen.Text = "対象絞込み"
        Me.btnFilterOpen.UseVisualStyleBackColor = True
        '
        'M産地TableAdapter
        '
        Me.M産地TableAdapter.ClearBeforeFill = True
        '
        'M属名TableAdapter
        '
        Me.M属名TableAdapter.ClearBeforeFill = True
        '
        'M種名TableAdapter
        '
        Me.M種名TableAdapter.ClearBeforeFill = True
        '
        'btnUndo
        '
        Me.btnUndo.ForeColor = System.Drawing.Color.Green
        Me.btnUndo.Location = New System.Drawing.Point(599, 57)
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.Size = New System.Drawing.Size(58, 27)
        Me.btnUndo.TabIndex = 9
        Me.btnUndo.Text = "元に戻す"
        Me.btnUndo.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 399)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(645, 91)
        Me.GroupBox1.TabIndex = 101
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "その他情報"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblSpcInfo1)
        Me.Panel1.Controls.Add(Me.lblSpcInfo3)
        Me.Panel1.Controls.Add(Me.lblSpcInfo4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(639, 73)
        Me.Panel1.TabIndex = 0
        '
        'lblSpcInfo1
        '
        Me.lblSpcInfo1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpcInfo1.ForeColor = System.Drawing.Color.Black
        Me.lblSpcInfo1.Location = New System.Drawing.Point(13, 2)
        Me.lblSpcInfo1.Name = "lblSpcInfo1"
        Me.lblSpcInfo1.Size = New System.Drawing.Size(623, 15)
        Me.lblSpcInfo1.TabIndex = 2
        Me.lblSpcInfo1.Text = "ああああ"
        '
        'lblSpcInfo3
        '
        Me.lblSpcInfo3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpcInfo3.ForeColor = System.Drawing.Color.Black
        Me.lblSpcInfo3.Location = New System.Drawing.Point(13, 39)
        Me.lblSpcInfo3.Name = "lblSpcInfo3"
        Me.lblSpcInfo3.Size = New System.Drawing.Size(623, 15)
        Me.lblSpcInfo3.TabIndex = 1
        Me.lblSpcInfo3.Text = "ああああ"
        '
        'lblSpcInfo4
        '
        Me.lblSpcInfo4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpcInfo4.Location = New System.Drawing.Point(13, 55)
        Me.lblSpcInfo4.Name = "lblSpcInfo4"
        Me.lblSpcInfo4.Size = New System.Drawing.Size(623, 18)
        Me.lblSpcInfo4.TabIndex = 0
        Me.lblSpcInfo4.Text = "あああああ"
        '
        'cmdNewNumber
        '
        Me.cmdNewNumber.Location = New System.Drawing.Point(167, 58)
        Me.cmdNewNumber.Name = "cmdNewNumber"
        Me.cmdNewNumber.Size = New System.Drawing.Size(65, 22)
        Me.cmdNewNumber.TabIndex = 7
        Me.cmdNewNumber.Text = "番号取得"
        Me.cmdNewNumber.UseVisualStyleBackColor = True
        '
        'データベースの最適化DToolStripMenuItem
        '
        Me.データベースの最適化DToolStripMenuItem.Name = "データベースの最適化DToolStripMenuItem"
        Me.データベースの最適化DToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.データベースの最適化DToolStripMenuItem.Text = "データベースの最適化(&D)"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(198, 6)
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(671, 518)
        Me.Controls.Add(Me.cmdNewNumber)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnUndo)
        Me.Controls.Add(Me.grpInfo)
        Me.Controls.Add(Me.txtCollDate)
        Me.Controls.Add(Me.btnFilterOpen)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.txtNumber)
        Me.Controls.Add(Me.BN_D化石リスト)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "デジタル標本箱 Ver2.1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.BN_D化石リスト, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BN_D化石リスト.ResumeLayout(False)
        Me.BN_D化石リスト.PerformLayout()
        CType(Me.SpecimenDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInfo.ResumeLayout(False)
        Me.grpInfo.PerformLayout()
        CType(Me.picSpecies, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
