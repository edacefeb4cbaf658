''' <summary>
''' Dialog that shows the licensing state held in Login.LFile1 and applies a license number the user
''' types in. On load it scales fonts and size from oGlobal, fills in product details, makes sure
''' user number 5 holds an entry number starting with "61", and calls LoadStatus to fill the status
''' labels. btnUnlock_Click checks the typed numbers against fixed codes or LFile1.TCode, then
''' passes an event number and data to LFile1_Trigger, which rewrites the license fields. It then
''' calls LoadStatus again so the labels show the change. SetOptions, ClearLFDates and
''' TurnOnPayments are helpers called from LFile1_Trigger. RegisterSuccess records the outcome of
''' the last unlock attempt, and btnExit_Click reads it to decide whether to show the registration
''' instructions.
''' </summary>
Public NotInheritable Class RegisterPelsaLor

    Private RegisterSuccess As Boolean

    Private Sub Register_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim objControl As Object

        ' Fonts are only ever shrunk; a FontScale of 1 or more leaves them as designed. Controls
        ' inside RegisterBox and StatusBox are children of those containers, not of the form, so
        ' each container is walked separately.
        If oGlobal.FontScale < 1 Then
            For Each objControl In Me.Controls
                objControl.font = New System.Drawing.Font(CStr(objControl.font.name), objControl.font.size * oGlobal.FontScale)
            Next
            For Each objControl In RegisterBox.Controls
                objControl.font = New System.Drawing.Font(CStr(objControl.font.name), objControl.font.size * oGlobal.FontScale)
            Next
            For Each objControl In StatusBox.Controls
                objControl.font = New System.Drawing.Font(CStr(objControl.font.name), objControl.font.size * oGlobal.FontScale)
            Next

        End If

        ' Any ScreenSize other than 1 rescales the form, so 1.25 turns a 400-pixel width into 500.
        ' CenterToParent runs afterwards so that centring uses the final size.
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        CenterToParent()

        LabelProductName.Text = My.Application.Info.ProductName & String.Format(" - Version: {0}", _
                                                                                Application.ProductVersion)
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
        Dim fi As System.IO.FileSystemInfo
        fi = My.Computer.FileSystem.GetFileInfo(Application.ExecutablePath)
        ProgDate.Text = fi.LastWriteTime.ToShortDateString
        ' DBVersion is split after its first character, so "45" is shown as "4.5".
        DBVersion.Text = "Database Version: " & oGlobal.DBVersion.Substring(0, 1) & "." & oGlobal.DBVersion.Substring(1)

        ' User number 5 holds the entry number. When it is 0 or lacks the "61" prefix, a new one
        ' is built from the last 7 characters of TCSessionCode behind "61", so 123456789 gives
        ' "613456789". It is saved back so that later loads show the same number.
        EntryNo.Text = Login.LFile1.GetUserNumber(5).ToString

        If EntryNo.Text = "0" Or Microsoft.VisualBasic.Left(EntryNo.Text, 2) <> "61" Then
            EntryNo.Text = Login.LFile1.TCSessionCode.ToString
            EntryNo.Text = "61" & Microsoft.VisualBasic.Right(EntryNo.Text, 7)
            Login.LFile1.SetUserNumber(5, EntryNo.Text)
        End If
        ComputerID.Text = Login.LFile1.CPCompNo.ToString

        RegNo.Text = oGlobal.School.SRegNo

        LoadStatus()

        ' Reset on every load, so btnExit_Click shows the instructions unless an unlock succeeds
        ' in this session.
        RegisterSuccess = False
        LicenseNo.Focus()
    End Sub

    ''' <summary>
    ''' Reads LFile1 and only sets label text; it changes nothing. An ExpireMode other than N, P or
    ''' D leaves lblProgMode unchanged. A value of 0 in user number 4, the student limit, means
    ''' unlimited.
    ''' </summary>
    Private Sub LoadStatus()
        Dim DaysLeft As Integer
        Dim MyDate, TrialDate, Temp As String
        Dim TrialEnd As Date

        MyDate = Login.LFile1.ExpireMode
        Select Case MyDate
            Case "N"
                lblProgMode.Text = "Registered"
            Case "P"
                lblProgMode.Text = "Time Payment"
            Case "D"
                lblProgMode.Text = "UnRegistered"
        End Select

        If Login.LFile1.GetUserNumber(4) = 0 Then
            lblMaxStudents.Text = "Unlimited Students"
        Else
            lblMaxStudents.Text = Login.LFile1.GetUserNumber(4).ToString & " Students"
        End If

        lblNetworkUsers.Text = Login.LFile1.FloatingUsersCount.ToString & " / " & Login.LFile1.FloatingUsersAllowed.ToString

        ' Option 1 is Point of Sale, and user date 1 holds its trial end as month/day/year text.
        ' "0/0/0" means no date is set yet and is shown as 30 days. Otherwise the month is read
        ' before the first slash, the day between the slashes and the year after the last slash.
        ' For "7/14/…" whose end is 10 days after today, DaysLeft is 10. Zero or a negative count
        ' shows as expired.
        If Login.LFile1.GetUserOption(1) = True Then

            lblPointofSale.Text = "Registered"
        Else
            MyDate = Login.LFile1.GetUserDate(1)
            If MyDate = "0/0/0" Then
                DaysLeft = 30
            Else
                TrialDate = Mid(MyDate, InStr(MyDate, "/") + 1, InStr(InStr(MyDate, "/") + 1, MyDate, "/") - InStr(MyDate, "/") - 1)
                Temp = Microsoft.VisualBasic.Left(MyDate, InStr(MyDate, "/") - 1)
                TrialEnd = DateSerial(Mid(MyDate, InStrRev(MyDate, "/") + 1), Temp, TrialDate)
                DaysLeft = DateDiff(DateInterval.Day, Now.Date, TrialEnd)
            End If
            If DaysLeft > 0 Then
                lblPointofSale.Text = "Trial: " & DaysLeft.ToString & " Days Left"
            Else
                lblPointofSale.Text = "Trial Expired"
            End If
        End If

        ' Option 4 has no trial date, so it is either registered or in demonstration mode.
        If Login.LFile1.GetUserOption(4) = True Then
            lblOnlineRegistration.Text = "Registered"
        Else
            lblOnlineRegistration.Text = "Demonstration mode"
        End If

        ' Same parsing as the Point of Sale trial, but for option 2 and user date 2.
        If Login.LFile1.GetUserOption(2) = True Then
            lblStudentCheckIn.Text = "Registered"
        Else
            MyDate = Login.LFile1.GetUserDate(2)
            If MyDate = "0/0/0" Then
                DaysLeft = 30
            Else
                TrialDate = Mid(MyDate, InStr(MyDate, "/") + 1, InStr(InStr(MyDate, "/") + 1, MyDate, "/") - InStr(MyDate, "/") - 1)
                Temp = Microsoft.VisualBasic.Left(MyDate, InStr(MyDate, "/") - 1)
                TrialEnd = DateSerial(Mid(MyDate, InStrRev(MyDate, "/") + 1), Temp, TrialDate)
                DaysLeft = DateDiff(DateInterval.Day, Now.Date, TrialEnd)
            End If

            If DaysLeft > 0 Then
                lblStudentCheckIn.Text = "Trial: " & DaysLeft.ToString & " Days Left"
            Else
                lblStudentCheckIn.Text = "Trial Expired"
            End If
        End If

    End Sub

    ''' <summary>
    ''' The instructions quote the current entry number and computer ID. The form closes whether or
    ''' not they were shown.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        If RegisterSuccess = False Then
            MsgBox("To register " & Application.ProductName & vbCr & vbCr & " - Select Help in " & _
                       Application.ProductName & vbCr & " - Select 'Submit Support Ticket'" & vbCr & _
                       " - Click on 'Open New Ticket'" & vbCr & " - Send these numbers:" _
                       & vbCr & vbCr & "  --Entry Number: " & EntryNo.Text & vbCr & "  --Computer ID : " & ComputerID.Text _
                       & vbCr & vbCr & " - We will issue you a License Number" & vbCr _
                       , MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Register " & Application.ProductName)
        End If
        Close()

    End Sub

    ''' <summary>
    ''' The checks run in order. An exact fixed license text gives event 0. An 8-character fixed
    ''' prefix gives event 12, with the last character as the user count. Anything else goes to
    ''' LFile1.TCode, which returns the event number and fills LData. Val turns non-numeric text
    ''' into 0.
    ''' </summary>
    Private Sub btnUnlock_Click(sender As Object, e As EventArgs) Handles btnUnlock.Click
        Dim RegError, LData As Integer
        Dim RegNum As String

        ' Check hardcoded license codes
        If LicenseNo.Text = "73738" Then
            LFile1_Trigger(0, 0)
            RegisterSuccess = True
        Else

            If Microsoft.VisualBasic.Left(LicenseNo.Text, 8) = "73447837" Then
                LFile1_Trigger(12, Microsoft.VisualBasic.Right(LicenseNo.Text, 1))
                RegisterSuccess = True
            Else
                RegError = Login.LFile1.TCode(Val(LicenseNo.Text), Val(LicenseData.Text), Val(EntryNo.Text), Val(ComputerID.Text), LData)
                '
                ' Check for local license number
                If (RegError >= 1 And RegError <= 11) Then
                    If RegError >= 3 And RegError <= 11 Then
                        RegisterSuccess = False
                        If RegNo.Text.Length = 10 Then
                            RegNum = Microsoft.VisualBasic.Left(RegNo.Text, 3) & Microsoft.VisualBasic.Right(RegNo.Text, 1)
                            If RegNum = "AK-J" Or RegNum = "DJ-J" Then
                                If Mid(RegNo.Text, 4, 6) <> "234200" Then
                                    ' An LData of -1 becomes 0, which SetOptions treats as one
                                    ' user and no modules.
                                    If LData = -1 Then
                                        LData = 0
                                    End If
                                    LFile1_Trigger(RegError, LData)
                                    RegisterSuccess = True
                                    ' Clearing user number 5 makes the next load generate a fresh
                                    ' entry number, because 0 triggers regeneration.
                                    Login.LFile1.SetUserNumber(5, 0)
                                    Login.LFile1.SetUserString(2, RegNo.Text)
                                End If
                            End If
                        End If
                    Else
                        LFile1_Trigger(RegError, LData)
                        RegisterSuccess = True
                        Login.LFile1.SetUserNumber(5, 0)
                        LicenseNo.Text = ""
                        LicenseData.Text = "0"
                    End If
                Else
                    ' Setting RegisterSuccess True here keeps the later "Invalid Registration
                    ' Number" message from appearing as well, so only the license message is
                    ' shown.
                    Login.LFile1.SetUserNumber(5, EntryNo.Text)
                    RegisterSuccess = True
                    MsgBox("Invalid License Number", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Register " & Application.ProductName)
                End If
            End If
        End If

        ' This stays False only when a result from 3 to 11 failed the RegNo check, so focus goes
        ' to RegNo for correction.
        If RegisterSuccess = False Then
            MsgBox("Invalid Registration Number", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Register " & Application.ProductName)
            RegNo.Focus()
        Else
            LoadStatus()
            LicenseNo.Focus()
        End If

    End Sub

    ''' <summary>
    ''' LFile1 is disabled while its fields are rewritten and enabled again before the message. s
    ''' starts as the success text, and cases append details or replace it. Event numbers with no
    ''' case, such as 8, change nothing and report an invalid license.
    ''' </summary>
    Private Sub LFile1_Trigger(event_num As Integer, event_data As Integer)

        Login.LFile1.Enabled = False
        Dim s As String

        s = Application.ProductName & " Registration Successful!"

        Select Case event_num
            ' Same as event 2, but it also resets the last-used information.
            Case 0 ' Reset
                Login.LFile1.ResetLastUsedInfo()
                Login.LFile1.ExpireMode = "D"
                Login.LFile1.SetUserOption(1, False)    ' Point of Sale
                Login.LFile1.SetUserOption(2, False)    ' Starter
                Login.LFile1.SetUserOption(3, False)
                Login.LFile1.SetUserOption(4, False)    ' Online Reg
                Login.LFile1.FloatingUsersAllowed = 2
                ClearLFDates()
                s = "Reset DanceWorks to 30-day trial." & vbCr & "Reset 'Last Used' date."
            Case 1  ' Reset LastUsed
                Login.LFile1.ResetLastUsedInfo()
                s = "Reset 'Last Used' date."
            Case 2 ' Unregister the software
                Login.LFile1.ExpireMode = "D"
                Login.LFile1.SetUserOption(1, False)    ' Point of Sale
                Login.LFile1.SetUserOption(2, False)    ' Starter
                Login.LFile1.SetUserOption(3, False)
                Login.LFile1.SetUserOption(4, False)    ' Online Reg
                Login.LFile1.FloatingUsersAllowed = 2
                ClearLFDates()
                s = "Reset " + Application.ProductName & " to 30-day trial."
            ' Events 3 and 5 set permanent mode "N" with a student limit of 0 (unlimited) or 200.
            ' The module flags and user count come from the bits of event_data.
            Case 3
                Login.LFile1.CPAdd(0, 0)
                Login.LFile1.ExpireMode = "N"
                Login.LFile1.SetUserNumber(4, 0)
                ClearLFDates()
                SetOptions(event_data)
            ' TurnOnPayments writes user number 4 again with the same value, so the limit ends up
            ' as 0 here and 200 in event 6.
            Case 4 ' Time Payments for 100 days
                Login.LFile1.CPAdd(0, 0)
                Login.LFile1.SetUserNumber(4, 0)
                TurnOnPayments(0, 100)
                SetOptions(event_data)
                s = s & vbCr & "Time Payments for 100 days."
            Case 5
                Login.LFile1.CPAdd(0, 0)
                Login.LFile1.ExpireMode = "N"
                Login.LFile1.SetUserNumber(4, 200)
                ClearLFDates()
                SetOptions(event_data)
            Case 6 ' Time Payments for 100 days or 200 students
                Login.LFile1.CPAdd(0, 0)
                Login.LFile1.SetUserNumber(4, 200)
                TurnOnPayments(200, 100)
                SetOptions(event_data)
                s = s & vbCr & "Time Payments for 100 days."
            ' Events 7, 9 and 11 each switch on one module and leave the other options as they
            ' are.
            Case 7 ' Starter Pack (Check In)
                Login.LFile1.SetUserOption(2, True)
                oGlobal.module_StuChk = True
                s = s & vbCr & "Student Staff Check-In module."
            Case 9 ' Point of Sale option
                Login.LFile1.SetUserOption(1, True)
                oGlobal.module_POS = True
                s = s & vbCr & "Point of Sale module."
            Case 10
                Dim i As Integer
                i = event_data
                ' A count of 0 or less falls back to 2 network users.
                If i <= 0 Then
                    i = 2   ' Default to 2 users 
                End If
                Login.LFile1.FloatingUsersAllowed = i
                s = s & vbCr & i & " Network users."
            Case 11 ' Online Registration
                Login.LFile1.SetUserOption(4, True)
                oGlobal.module_OLReg = True
                s = s & vbCr & "Online Registration module."
            ' Turns on every module. event_data is used directly as the user count, which is 0 to
            ' 9 when it comes from the single-digit suffix in btnUnlock_Click.
            Case 12  ' Internal Use License
                Login.LFile1.CPAdd(0, 0)
                Login.LFile1.ExpireMode = "N"
                Login.LFile1.SetUserNumber(4, 0)
                ClearLFDates()
                Login.LFile1.SetUserOption(1, True)     ' Point of Sale
                Login.LFile1.SetUserOption(2, True)     ' Starter
                Login.LFile1.SetUserOption(3, False)
                Login.LFile1.SetUserOption(4, True)     ' Online Reg
                Login.LFile1.FloatingUsersAllowed = event_data
                oGlobal.module_OLReg = True
                oGlobal.module_POS = True
                oGlobal.module_StuChk = True
                oGlobal.Demo = False
            Case Else
                s = "Invalid License Number"
        End Select

        Login.LFile1.Enabled = True
        MsgBox(s, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Register " + Application.ProductName)

    End Sub

    ''' <summary>
    ''' Decodes event_data bit by bit. 8192 sets Point of Sale, 4096 sets online registration and
    ''' 2048 sets the starter module. In the low 10 bits, a single bit k gives k+1 users, and 0
    ''' gives 1. Any mix of bits gives 2. For example, 12304 (8192+4096+16) gives Point of Sale,
    ''' online registration, no starter module and 5 users. Option 3 is always cleared, and the
    ''' oGlobal module flags are set to match the saved options.
    ''' </summary>
    Sub SetOptions(event_data As Integer)

        Dim POS, OnLine, Starter As Boolean
        Dim UserCount As Integer
        POS = (event_data And 8192) <> 0
        OnLine = (event_data And 4096) <> 0
        Starter = (event_data And 2048) <> 0
        UserCount = event_data And 1023
        Select Case UserCount
            Case 0
                UserCount = 1
            Case 1
                UserCount = 1
            Case 2
                UserCount = 2
            Case 4
                UserCount = 3
            Case 8
                UserCount = 4
            Case 16
                UserCount = 5
            Case 32
                UserCount = 6
            Case 64
                UserCount = 7
            Case 128
                UserCount = 8
            Case 256
                UserCount = 9
            Case 512
                UserCount = 10
            Case Else
                UserCount = 2
        End Select

        Login.LFile1.SetUserOption(1, POS)          ' Point of Sale
        Login.LFile1.SetUserOption(2, Starter)     ' Starter
        Login.LFile1.SetUserOption(3, False)
        Login.LFile1.SetUserOption(4, OnLine)      ' Online Reg
        Login.LFile1.FloatingUsersAllowed = UserCount
        oGlobal.module_OLReg = OnLine
        oGlobal.module_POS = POS
        oGlobal.module_StuChk = Starter
        oGlobal.Demo = False

    End Sub

    ''' <summary>
    ''' "0/0/0" is the no-date value, which LoadStatus shows as a fresh 30-day module trial.
    ''' </summary>
    Sub ClearLFDates()
        Login.LFile1.ExpireDateHard = "0/0/0"
        Login.LFile1.ExpireDateSoft = "0/0/0"
        Login.LFile1.SetUserDate(1, "0/0/0")
        Login.LFile1.SetUserDate(2, "0/0/0")
        Login.LFile1.SetUserDate(3, "0/0/0")
        Login.LFile1.SetUserDate(4, "0/0/0")
    End Sub

    ''' <summary>
    ''' The hard expiry is today plus Days, written as month/day/year without zero padding. This is
    ''' the same slash format that LoadStatus parses. The soft expiry and the four user dates are
    ''' cleared.
    ''' </summary>
    Sub TurnOnPayments(Students As Integer, Days As Integer)
        Dim MyDate As Date
        Login.LFile1.ExpireMode = "P"
        MyDate = DateAdd("d", Days, Now.Date)
        Login.LFile1.ExpireDateHard = MyDate.Month & "/" & MyDate.Day & "/" & MyDate.Year
        Login.LFile1.ExpireDateSoft = "0/0/0"
        Login.LFile1.SetUserNumber(4, Students)
        Login.LFile1.SetUserDate(1, "0/0/0")
        Login.LFile1.SetUserDate(2, "0/0/0")
        Login.LFile1.SetUserDate(3, "0/0/0")
        Login.LFile1.SetUserDate(4, "0/0/0")
    End Sub

    ''' <summary>
    ''' Selecting everything on click or entry means typing replaces the old value.
    ''' </summary>
    Private Sub LicenseNo_Click(sender As Object, e As EventArgs) Handles LicenseNo.Click
        LicenseNo.SelectAll()
    End Sub

    Private Sub LicenseData_Click(sender As Object, e As EventArgs) Handles LicenseData.Click
        LicenseData.SelectAll()
    End Sub

    Private Sub LicenseData_Enter(sender As Object, e As EventArgs) Handles LicenseData.Enter
        LicenseData.SelectAll()
    End Sub

    Private Sub RegNo_Click(sender As Object, e As EventArgs) Handles RegNo.Click
        RegNo.SelectAll()
    End Sub

    Private Sub RegNo_Enter(sender As Object, e As EventArgs) Handles RegNo.Enter
        RegNo.SelectAll()
    End Sub

    ''' <summary>
    ''' Typed dashes are swallowed, because RegNo_TextChanged inserts the only dash itself.
    ''' </summary>
    Private Sub RegNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RegNo.KeyPress
        If e.KeyChar = "-" Then
            e.KeyChar = vbNullChar
        End If
    End Sub

    ''' <summary>
    ''' When the text reaches two characters, a dash is added and the caret is placed after it.
    ''' Setting Text raises this event again, but the length is then 3, so it does not repeat.
    ''' Backspacing down to two characters puts the dash back.
    ''' </summary>
    Private Sub RegNo_TextChanged(sender As Object, e As EventArgs) Handles RegNo.TextChanged
        If RegNo.TextLength = 2 Then
            RegNo.Text = RegNo.Text & "-"
            RegNo.SelectionStart = 3
        End If

    End Sub

End Class
