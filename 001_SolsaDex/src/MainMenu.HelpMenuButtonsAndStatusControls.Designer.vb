Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents AboutDW As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PelsaLorKBase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PelsaLorUpdates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents MMOnlineRegistration As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnChangeSession As System.Windows.Forms.Button
    Friend WithEvents btnPOS As System.Windows.Forms.Button
    Friend WithEvents btnOLReg As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnGoToAccount As System.Windows.Forms.Button
    Friend WithEvents btnGoToStudent As System.Windows.Forms.Button
    Friend WithEvents btnGoToClass As System.Windows.Forms.Button
    Friend WithEvents btnGoToStaff As System.Windows.Forms.Button
    Friend WithEvents PelsaLorSupportTicket As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AcctSortFrame As System.Windows.Forms.GroupBox
    Friend WithEvents AcctSortOpt As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents StuSortFrame As System.Windows.Forms.GroupBox
    Friend WithEvents StuSortOpt As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btnStuMailCode As System.Windows.Forms.Button
    Friend WithEvents btnAcctMailCode As System.Windows.Forms.Button
    Friend WithEvents btnAcctEMail As System.Windows.Forms.Button
    Friend WithEvents btnStuEMail As System.Windows.Forms.Button
    Friend WithEvents PowerPayOn As System.Windows.Forms.PictureBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents SchSession As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SchUserName As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SchDate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SchTime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PelsaLorTechnician As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblProcessing As System.Windows.Forms.Label
    Friend WithEvents btnClCurUpdate As System.Windows.Forms.Button
    Friend WithEvents UltraMessageBoxManager1 As Infragistics.Win.UltraMessageBox.UltraMessageBoxManager
    Friend WithEvents PowerPayOff As System.Windows.Forms.PictureBox
    Friend WithEvents PelsaLorHistory As System.Windows.Forms.ToolStripMenuItem
End Class
