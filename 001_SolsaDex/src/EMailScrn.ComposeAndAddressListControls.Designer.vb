Partial Class EMailScrn
    Inherits System.Windows.Forms.Form

    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DB_MainMenu As SolsaDex.DB_MainMenu
    Friend WithEvents AccountTableAdapter As SolsaDex.DB_MainMenuTableAdapters.AccountTableAdapter
    Friend WithEvents StudentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StudentTableAdapter As SolsaDex.DB_MainMenuTableAdapters.StudentTableAdapter
    Friend WithEvents ClassesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClassesTableAdapter As SolsaDex.DB_MainMenuTableAdapters.ClassesTableAdapter
    Friend WithEvents StaffTableAdapter As SolsaDex.DB_MainMenuTableAdapters.StaffTableAdapter
    Friend WithEvents StaffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectAddr As System.Windows.Forms.Panel
    Friend WithEvents Compose As System.Windows.Forms.Panel
    Friend WithEvents GroupSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Message As System.Windows.Forms.TextBox
    Friend WithEvents AttachList As System.Windows.Forms.ListBox
    Friend WithEvents Subject As System.Windows.Forms.TextBox
    Friend WithEvents btnLoadMessage As System.Windows.Forms.Button
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnSignature As System.Windows.Forms.Button
    Friend WithEvents btnSaveMessage As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnAttach As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FromAddr As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSelectAddresses As System.Windows.Forms.Button
    Friend WithEvents ToList As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EMailAddrTab As System.Windows.Forms.TabControl
    Friend WithEvents Tab0 As System.Windows.Forms.TabPage
    Friend WithEvents TotalAccounts As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents AcctProspect As System.Windows.Forms.RadioButton
    Friend WithEvents AcctInactive As System.Windows.Forms.RadioButton
    Friend WithEvents AcctActive As System.Windows.Forms.RadioButton
    Friend WithEvents AccountGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Tab1 As System.Windows.Forms.TabPage
    Friend WithEvents TotalStudents As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents StuProspect As System.Windows.Forms.RadioButton
    Friend WithEvents StuInactive As System.Windows.Forms.RadioButton
    Friend WithEvents StuActive As System.Windows.Forms.RadioButton
    Friend WithEvents StudentGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Tab2 As System.Windows.Forms.TabPage
    Friend WithEvents TotalClasses As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ClDayTime As System.Windows.Forms.RadioButton

End Class
