Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainMenuTabs As System.Windows.Forms.TabControl
    Friend WithEvents TabPelsaLor As System.Windows.Forms.TabPage
    Friend WithEvents TabAcct As System.Windows.Forms.TabPage
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents TabStu As System.Windows.Forms.TabPage
    Friend WithEvents TabStf As System.Windows.Forms.TabPage
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents StudentGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents StaffGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents AccountGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents AcctSelectFrame As System.Windows.Forms.GroupBox
    Friend WithEvents AcctProspect As System.Windows.Forms.RadioButton
    Friend WithEvents AcctActiveInactive As System.Windows.Forms.RadioButton
    Friend WithEvents AcctInactive As System.Windows.Forms.RadioButton
    Friend WithEvents AcctActive As System.Windows.Forms.RadioButton
    Friend WithEvents StuSelectFrame As System.Windows.Forms.GroupBox
    Friend WithEvents AcctAll As System.Windows.Forms.RadioButton
    Friend WithEvents StuAll As System.Windows.Forms.RadioButton
    Friend WithEvents StuProspect As System.Windows.Forms.RadioButton
    Friend WithEvents StuActiveInactive As System.Windows.Forms.RadioButton
    Friend WithEvents StuInactive As System.Windows.Forms.RadioButton
    Friend WithEvents StuActive As System.Windows.Forms.RadioButton
    Friend WithEvents btnAddAccount As System.Windows.Forms.Button
    Friend WithEvents btnAddStaff As System.Windows.Forms.Button
    Friend WithEvents TotalAccounts As System.Windows.Forms.Label
    Friend WithEvents TotalStudents As System.Windows.Forms.Label
    Friend WithEvents TabClass As System.Windows.Forms.TabPage
    Friend WithEvents TotalClasses As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ClassGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents TotalStaff As System.Windows.Forms.Label
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblPoweredby As System.Windows.Forms.Label
    Friend WithEvents lblSession As System.Windows.Forms.Label
    Friend WithEvents lblSchool As System.Windows.Forms.Label
    Friend WithEvents MMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MMSetupSystem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PostCharges As System.Windows.Forms.ToolStripMenuItem
End Class
