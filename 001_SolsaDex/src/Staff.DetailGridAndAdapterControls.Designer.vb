Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinDataSource

Partial Class Staff
    Inherits System.Windows.Forms.Form

    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents ClassGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents HoursGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Notes As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LName As System.Windows.Forms.TextBox
    Friend WithEvents Phone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents EMail As System.Windows.Forms.TextBox
    Friend WithEvents btnEMail As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents StfType As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents City As System.Windows.Forms.TextBox
    Friend WithEvents Address As System.Windows.Forms.TextBox
    Friend WithEvents FName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Cell As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents StuIDToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents StuIDToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StaffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DB_Staff As SolsaDex.DB_Staff
    Friend WithEvents StaffTableAdapter As SolsaDex.DB_StaffTableAdapters.StaffTableAdapter
    Friend WithEvents WorkPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ckSun As System.Windows.Forms.CheckBox
    Friend WithEvents ckSat As System.Windows.Forms.CheckBox
    Friend WithEvents ckFri As System.Windows.Forms.CheckBox
    Friend WithEvents ckThr As System.Windows.Forms.CheckBox
    Friend WithEvents ckWed As System.Windows.Forms.CheckBox
    Friend WithEvents CkTue As System.Windows.Forms.CheckBox
    Friend WithEvents ckMon As System.Windows.Forms.CheckBox
    Friend WithEvents StaffClassBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StaffClassTableAdapter As SolsaDex.DB_StaffTableAdapters.StaffClassTableAdapter
    Friend WithEvents StaffHoursBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StaffHoursTableAdapter As SolsaDex.DB_StaffTableAdapters.StaffHoursTableAdapter
    Friend WithEvents QualGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents StaffQualBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StaffQualTableAdapter As SolsaDex.DB_StaffTableAdapters.StaffQualTableAdapter
    Friend WithEvents StaffHoursTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StaffHoursTypeTableAdapter As SolsaDex.DB_StaffTableAdapters.StaffHoursTypeTableAdapter
    Friend WithEvents StaffClassBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents StaffHoursBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents StaffQualBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents btnDeleteStaff As System.Windows.Forms.Button
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents StaffClasses As System.Windows.Forms.Label
    Friend WithEvents QualFrame As System.Windows.Forms.GroupBox
    Friend WithEvents btnQualCancel As System.Windows.Forms.Button
    Friend WithEvents btnQualSave As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Qualification As System.Windows.Forms.TextBox
End Class
