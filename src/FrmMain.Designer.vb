Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents gpbPicture As System.Windows.Forms.GroupBox
    Friend WithEvents pbxSide As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFront As System.Windows.Forms.PictureBox
    Friend WithEvents msp As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAllInputClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmStrCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStrCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStrPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmTaniTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSankouRendou As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmTaniTransCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmSaveSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAutoSaveSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJibanSyogen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmVersion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gpbDoshitsuJyouken As System.Windows.Forms.GroupBox
    Private WithEvents txtMageOuryoku As System.Windows.Forms.TextBox
    Private WithEvents txtChiTaniWeight As System.Windows.Forms.TextBox
    Friend WithEvents lblTanOuryoku As System.Windows.Forms.Label
    Friend WithEvents lblTanChiTaniWeight As System.Windows.Forms.Label
    Friend WithEvents lblTanHoTaniWeight As System.Windows.Forms.Label
    Friend WithEvents lblTanHoNaibuKaku As System.Windows.Forms.Label
    Private WithEvents cmbZaishi As System.Windows.Forms.ComboBox
    Private WithEvents txtChiNaibuKaku As System.Windows.Forms.TextBox
    Private WithEvents txtHoTaniWeight As System.Windows.Forms.TextBox
    Private WithEvents txtHoNaibuKaku As System.Windows.Forms.TextBox
    Private WithEvents txtTettoNo As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents lblTanChiNaibuKaku As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents txtNagasa2 As System.Windows.Forms.TextBox
    Private WithEvents txtNagasa1 As System.Windows.Forms.TextBox
    Private WithEvents txtNagasa9 As System.Windows.Forms.TextBox
End Class
