Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 印刷DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripEditGen As System.Windows.Forms.ToolStripButton
    Friend WithEvents BN_D化石リスト As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BS_D化石リスト As System.Windows.Forms.BindingSource
    Friend WithEvents SpecimenDataSet As SpecimenManager.SpecimenDataSet
    Friend WithEvents D化石リストTableAdapter As SpecimenManager.SpecimenDataSetTableAdapters.D化石リストTableAdapter
    Friend WithEvents txtNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtCollDate As System.Windows.Forms.TextBox
    Friend WithEvents grpInfo As System.Windows.Forms.GroupBox
    Friend WithEvents cmbTaxon As System.Windows.Forms.ComboBox
    Friend WithEvents BS_M分類 As System.Windows.Forms.BindingSource
    Friend WithEvents M分類TableAdapter As SpecimenManager.SpecimenDataSetTableAdapters.M分類TableAdapter
    Friend WithEvents btnFilterOpen As System.Windows.Forms.Button
    Friend WithEvents BS_M産地 As System.Windows.Forms.BindingSource
    Friend WithEvents M産地TableAdapter As SpecimenManager.SpecimenDataSetTableAdapters.M産地TableAdapter
    Friend WithEvents cmbGenera As System.Windows.Forms.ComboBox
    Friend WithEvents BS_M属名 As System.Windows.Forms.BindingSource
    Friend WithEvents M属名TableAdapter As SpecimenManager.SpecimenDataSetTableAdapters.M属名TableAdapter
    Friend WithEvents cmbSpecies As System.Windows.Forms.ComboBox
    Friend WithEvents BS_M種名 As System.Windows.Forms.BindingSource
    Friend WithEvents M種名TableAdapter As SpecimenManager.SpecimenDataSetTableAdapters.M種名TableAdapter
    Friend WithEvents btnUndo As System.Windows.Forms.Button
    Friend WithEvents txtSourceDetail As System.Windows.Forms.TextBox
    Friend WithEvents cmbSource As System.Windows.Forms.ComboBox
    Friend WithEvents txtCollector As System.Windows.Forms.TextBox
    Friend WithEvents txtSize As System.Windows.Forms.TextBox
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents txtCharactor As System.Windows.Forms.TextBox
    Friend WithEvents chkMark3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMark2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMark1 As System.Windows.Forms.CheckBox
    Friend WithEvents radPicture3 As System.Windows.Forms.RadioButton
    Friend WithEvents radPicture2 As System.Windows.Forms.RadioButton
    Friend WithEvents radPicture1 As System.Windows.Forms.RadioButton
    Friend WithEvents picSpecies As System.Windows.Forms.PictureBox
    Friend WithEvents txtPicPath As System.Windows.Forms.TextBox
    Friend WithEvents cmdOrgPic As System.Windows.Forms.Button
    Friend WithEvents lblMark1 As System.Windows.Forms.Label
    Friend WithEvents lblMark2 As System.Windows.Forms.Label

End Class
