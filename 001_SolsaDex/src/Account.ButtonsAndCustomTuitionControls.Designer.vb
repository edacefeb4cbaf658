Partial Class Account
    Inherits System.Windows.Forms.Form

    Friend WithEvents StuClassTotal As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents btnDeleteAccount As System.Windows.Forms.Button
    Friend WithEvents btnAddAccount As System.Windows.Forms.Button
    Friend WithEvents btnRecalculateTuition As System.Windows.Forms.Button
    Friend WithEvents btnTuitionChg As System.Windows.Forms.Button
    Friend WithEvents btnRegistrationChg As System.Windows.Forms.Button
    Friend WithEvents btnAddStudent As System.Windows.Forms.Button
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnEnterCharge1 As System.Windows.Forms.Button
    Friend WithEvents btnEnterPayment1 As System.Windows.Forms.Button
    Friend WithEvents PrintFrame As System.Windows.Forms.GroupBox
    Friend WithEvents AcctFeeAmount As System.Windows.Forms.TextBox
    Friend WithEvents CustomTuition As System.Windows.Forms.Panel
    Friend WithEvents CTuition As System.Windows.Forms.TextBox
    Friend WithEvents CT12 As System.Windows.Forms.TextBox
    Friend WithEvents CT11 As System.Windows.Forms.TextBox
    Friend WithEvents CT10 As System.Windows.Forms.TextBox
    Friend WithEvents CT09 As System.Windows.Forms.TextBox
    Friend WithEvents CT08 As System.Windows.Forms.TextBox
    Friend WithEvents CT07 As System.Windows.Forms.TextBox
    Friend WithEvents CT06 As System.Windows.Forms.TextBox
    Friend WithEvents CT05 As System.Windows.Forms.TextBox
    Friend WithEvents CT04 As System.Windows.Forms.TextBox
    Friend WithEvents CT03 As System.Windows.Forms.TextBox
    Friend WithEvents CT02 As System.Windows.Forms.TextBox
    Friend WithEvents CT01 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents btnPrintStmt As System.Windows.Forms.Button
    Friend WithEvents btnPrintConf As System.Windows.Forms.Button
    Friend WithEvents btnPrintReg As System.Windows.Forms.Button
    Friend WithEvents InactiveDate As System.Windows.Forms.DateTimePicker
End Class
