Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblMark3 As System.Windows.Forms.Label
    Friend WithEvents cmdPicSelect As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStripEditSpc As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabelPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents 設定SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 標本ラベル定義LToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 環境設定EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 標本ラベルLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 分類登録ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 時代区分登録ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 都道府県国登録PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自治体ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblSpcInfo4 As System.Windows.Forms.Label
    Friend WithEvents lblSpcInfo3 As System.Windows.Forms.Label
    Friend WithEvents lblSpcInfo1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 属登録GToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 種登録SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 産地登録ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripEditSource As System.Windows.Forms.ToolStripButton
    Friend WithEvents ﾂｰﾙTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents データバックアップBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents データの復旧RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 旧版ﾃﾞｰﾀからの移行MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 選択マークの一括設定SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdNewNumber As System.Windows.Forms.Button
    Friend WithEvents 表示DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents サムネイル画面SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 標本データのﾃｷｽﾄ出力CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents トピックの検索HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 分類別時代別集計表BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents データベースの最適化DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator

End Class
