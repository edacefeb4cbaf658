' Sets up and runs the online registration form: it loads the registration setup, billing cycle
' names and class list, fills in the registration number, and reports any registration file
' already downloaded. The registration number picked at load and again when RegNo1 loses focus
' names both the saved setup and the ".reg" file looked up in the INI folder. The setup tab
' round-trips through the OLRegistration row: Load copies it into the controls, and btnSaveSetup
' writes it back through the school manager. The class grid shows the Classes table; the sort
' option refills it, and the filter options hide or show rows.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Partial Public Class OnlineRegistration
    Inherits System.Windows.Forms.Form

    Private Sub OnlineRegistration_Activated( _
             ByVal sender As Object, ByVal e As System.EventArgs) _
             Handles Me.Activated

        '   If activated before, don't activate this form again.
        If isActivated = True Then Exit Sub

        '   Flag this screen as activated and execute anything required,
        '   when screen is activated/shown for the first time only.
        isActivated = True
        ' Without EVO the payment option is forced to 2 and locked; this raises
        ' optPmtRequired_ValueChanged, which disables and unchecks all four card boxes.
        If oGlobal.isEVO = False Then
            If DB_OLReg.OLRegistration(0).PmtReqd <> 0 Then
                MsgBox("Due to the requirements of PCI Data Security Standards for" & vbCr _
                    & "Master Card and Visa, if your school is not setup to process" & vbCr _
                    & "credit cards in DanceWorks, credit cards cannot be requested" & vbCr _
                    & "from your customers through our software.", vbInformation, _
                    "Disable Require Payment")
            End If
            optPmtRequired.Value = 2
            optPmtRequired.Enabled = False
            lblPowerPay.Visible = True
        End If

    End Sub
    Private Sub OnlineRegistration_FormClosed( _
             ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) _
             Handles Me.FormClosed
        ' Brings the main menu back on its first tab before this form's table adapters and
        ' datasets are disposed.
        MainMenu.MainMenuTabs.SelectTab(0)
        MainMenu.Show()

        AcctBillingTableAdapter.Dispose()
        OLRegistrationTableAdapter.Dispose()
        ClassesTableAdapter.Dispose()

        DB_MainMenu.Dispose()
        DB_OLReg.Dispose()
        MyBase.Dispose() 'Just stops bugs
        GC.Collect()  'Just stops bugs
    End Sub

    Private Sub OnlineRegistration_Load( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles MyBase.Load
        Dim LeObject As Object
        ' Fonts are only scaled down: a FontScale of 1 or more leaves them as designed. LeObject
        ' is late bound, so each top-level control's font property is reached at run time.
        If oGlobal.FontScale < 1 Then
            For Each LeObject In Me.Controls
                LeObject.font = New Font(CStr(LeObject.font.name), LeObject.font.size * oGlobal.FontScale)
            Next
            ListBox1.Font = New Font(ListBox1.Font.Name, ListBox1.Font.Size * oGlobal.FontScale)
            Me.ClassGrid.Font = New Font(Me.ClassGrid.Font.Name, Me.ClassGrid.Font.Size * oGlobal.FontScale)
        End If
        ' Width and height are multiplied by ScreenSize, e.g. 0.8 turns a 1000-pixel-wide form
        ' into 800 before CenterToParent uses the new size.
        If oGlobal.ScreenSize <> 1.0 Then
            ' adjust size
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        CenterToParent()

        Text = Application.ProductName & " -Online Registration V" & Application.ProductVersion

        BackColor = oGlobal.ColorDialog

        ' Set connection strings for tables.
        AcctBillingTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ' Connection strings must be set before the Fill calls below, which open the connections.
        OLRegistrationTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClassesTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ' The code that follows reads OLRegistration(0) and AcctBilling(0) through (8), so both
        ' tables must return those rows or indexing fails.
        OLRegistrationTableAdapter.Fill(DB_OLReg.OLRegistration)
        AcctBillingTableAdapter.Fill(DB_OLReg.AcctBilling)
        ClassesTableAdapter.FillBy0(DB_MainMenu.Classes)

        ' In demo mode the registration number is fixed and RegNo2 is locked, and the bundled demo
        ' .reg file is copied over any copy in the INI folder so the download list has something
        ' to show.
        If oGlobal.demo_OLReg = True Then
            RegNo1.Text = "AK234200"
            RegNo2.Text = "J"
            RegNo2.ReadOnly = True
            demolabel0.Visible = True

            '           put a generic reg file into the INI folder for Demo sake
            My.Computer.FileSystem.CopyFile(oGlobal.ExePath & "\AK234200J.reg", _
                oGlobal.INIPath & "\AK234200J.reg", True)
        Else
            demolabel0.Visible = False
            ' A stored file name equal to the demo name means no real number was saved, so the
            ' school's own registration number is used instead.
            If DB_OLReg.OLRegistration(0).FileName = "AK234200J" Then
                ' The first 9 characters of SRegNo, minus hyphens, form RegNo1, and its last
                ' character forms RegNo2.
                RegNo1.Text = Microsoft.VisualBasic.Left(oGlobal.School.SRegNo, 9).Replace("-", "")
                RegNo2.Text = Microsoft.VisualBasic.Right(oGlobal.School.SRegNo, 1)
            Else
                ' A 9-character stored name is split 8 + 1, e.g. "AB123456C" gives RegNo1
                ' "AB123456" and RegNo2 "C".
                If DB_OLReg.OLRegistration(0).FileName.Length = 9 Then
                    RegNo1.Text = Microsoft.VisualBasic.Left(DB_OLReg.OLRegistration(0).FileName, 8)
                    RegNo2.Text = Microsoft.VisualBasic.Right(DB_OLReg.OLRegistration(0).FileName, 1)
                Else
                    RegNo1.Text = Microsoft.VisualBasic.Left(oGlobal.School.SRegNo, 9).Replace("-", "")
                    RegNo2.Text = Microsoft.VisualBasic.Right(oGlobal.School.SRegNo, 1)
                End If
            End If
        End If
        RegFileName.Text = RegNo1.Text & RegNo2.Text

        With DB_OLReg.OLRegistration(0)
            ' Setting the value may fire optPmtRequired_ValueChanged and check MC and VISA; the
            ' four lines after it then overwrite those boxes with the stored flags.
            optPmtRequired.Value = .PmtReqd
            chkMC.Checked = .MC
            chkVISA.Checked = .VISA
            chkAMEX.Checked = .AMEX
            chkDiscover.Checked = .DISCOVER
            chkAcceptNote.Checked = .CustNote
            ' A billing cycle counts as offered when its stored PTerms text is non-empty, the same
            ' rule btnSaveSetup uses when it saves an empty name for an unchecked cycle.
            chkBillFreq1.Checked = .PTerms1.Length > 0
            BillFreq1.Text = DB_OLReg.AcctBilling(0).CycleName
            chkBillFreq2.Checked = .PTerms2.Length > 0
            BillFreq2.Text = DB_OLReg.AcctBilling(1).CycleName
            chkBillFreq3.Checked = .PTerms3.Length > 0
            BillFreq3.Text = DB_OLReg.AcctBilling(2).CycleName
            chkBillFreq4.Checked = .PTerms4.Length > 0
            BillFreq4.Text = DB_OLReg.AcctBilling(3).CycleName
            chkBillFreq5.Checked = .PTerms5.Length > 0
            BillFreq5.Text = DB_OLReg.AcctBilling(4).CycleName
            chkBillFreq6.Checked = .PTerms6.Length > 0
            BillFreq6.Text = DB_OLReg.AcctBilling(5).CycleName
            chkBillFreq7.Checked = .PTerms7.Length > 0
            BillFreq7.Text = DB_OLReg.AcctBilling(6).CycleName
            chkBillFreq8.Checked = .PTerms8.Length > 0
            BillFreq8.Text = DB_OLReg.AcctBilling(7).CycleName
            chkBillFreq9.Checked = .PTerms9.Length > 0
            BillFreq9.Text = DB_OLReg.AcctBilling(8).CycleName
        End With

        ' Gives the counts at load time; the filter options and the selection event update them
        ' later.
        lblSelectedClasses.Text = "Selected Classes: " & ClassGrid.Selected.Rows.Count.ToString
        lblTotalClasses.Text = "Total Classes: " & ClassGrid.Rows.Count.ToString

        SchEMail.Text = oGlobal.School.SEMail

        '   see if there is a registration waiting and 
        '   manage download/process screen
        lblStatus.Visible = False
        ProgressBar1.Visible = False
        ' The download button stays disabled while the local .reg file holds at least one finished
        ' registration, leaving only processing possible; a missing file or one with no "!End"
        ' line shows the download prompt.
        If My.Computer.FileSystem.FileExists(oGlobal.INIPath & "\" _
            & RegFileName.Text & ".reg") Then
            If loadRegListBox(oGlobal.INIPath & "\" & RegFileName.Text & ".reg") > 0 Then
                btnProcess.Visible = True
                btnDownload.Enabled = False
            Else
                lblRegistrationsReceived.Text = "Click 'Download Registrations' button" & vbCr _
                    & "to check for online registrations."
                ListBox1.Visible = False
                btnProcess.Visible = False
                btnDownload.Enabled = True
            End If
        Else
            lblRegistrationsReceived.Text = "Click 'Download Registrations' button" & vbCr _
                & "to check for online registrations."
            ListBox1.Visible = False
            btnProcess.Visible = False
            btnDownload.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Reads the .reg file line by line: "!Account" lines add a name to ListBox1 and "!End" lines
    ''' are counted, so the return value is the number of complete registrations, not the number of
    ''' names listed.
    ''' </summary>
    Private Function loadRegListBox(ByVal filename As String) As Integer
        Dim fInfo As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(filename)
        Dim RegFile As System.IO.StreamReader
        Dim LineIN, fld, first As String
        Dim i As Integer

        loadRegListBox = 0

        ListBox1.Visible = True     '   to prevent flicker
        ListBox1.Items.Clear()
        RegFile = My.Computer.FileSystem.OpenTextFileReader(filename)    '   open file
        While Not RegFile.EndOfStream               '   for each line of the file...
            LineIN = RegFile.ReadLine()         '   read a line from the file
            ' The record tag is the text before the first comma, or the whole line when it has
            ' none, e.g. "!End" gives i = 0, then 5, then 4, so fld = "!End".
            i = InStr(LineIN, ",")              '   find first comma
            If i = 0 Then i = Len(LineIN) + 1
            i -= 1
            fld = Mid(LineIN, 1, i)             '   get file field for this line
            If fld = "!Account" Then
                ' GetField takes Str ByRef and cuts off each field it returns, so the two calls
                ' read the first and second quoted fields; "First","Last" gives "First Last", with
                ' the parts cut to 20 and 25 characters.
                first = Trim(Mid(GetField(LineIN), 1, 20))
                first += " " & Trim(Mid(GetField(LineIN), 1, 25))
                If String.IsNullOrWhiteSpace(first) Then first = "'No Account Name'"
                ListBox1.Items.Add(" - " & first)

            ElseIf fld = "!End" Then
                loadRegListBox += 1
            End If
        End While
        RegFile.Close()
        ' The timestamp comes from the file's last write time, read before the file was opened, so
        ' it shows when the registrations were stored on this computer.
        lblRegistrationsReceived.Text = loadRegListBox.ToString & " Registrations downloaded" & vbCr _
            & "to this computer on" & vbCr _
            & fInfo.LastWriteTime.ToShortDateString() & " at " _
            & fInfo.LastWriteTime.ToShortTimeString()

        Return loadRegListBox

    End Function

    '   Get string field between quotes ("). 
    Public Function GetField(ByRef Str As String) As String
        Dim I, J As Integer
        I = InStr(Str, """") + 1
        If I > 0 Then
            ' Worked example: for "AB","CD" I = 2, J = 4, the result is Mid(Str, 2, 2) = "AB", and
            ' Str becomes Mid(Str, 6) = "CD" in quotes, skipping the quote and comma.
            J = InStr(I, Str, """")
            If J > 0 Then
                ' Sets the return.
                GetField = Mid(Str, I, J - I)
                ' Truncates the front of the Comma-delimited Line.
                Str = Mid(Str, J + 2)
            Else
                ' No closing quote.
                GetField = ""
            End If
        Else
            ' No opening quote.
            GetField = ""
        End If
    End Function

    Private Sub RegistrationTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegistrationTab.SelectedIndexChanged
        Select Case RegistrationTab.SelectedIndex

            Case 0
                ' furniture layout

        End Select
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

    Private Sub RegNo0_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RegNo0.MouseClick
        ' A right-click on the RegNo0 label is the only way here to unlock RegNo1 for editing, and
        ' it is refused in demo mode.
        If e.Button = Windows.Forms.MouseButtons.Right And Not oGlobal.demo_OLReg Then
            RegNo1.ReadOnly = False
            RegNo1.Focus()
        End If

    End Sub

    Private Sub RegNo1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RegNo1.KeyPress
        e.KeyChar = Char.ToUpper(e.KeyChar)

    End Sub

    Private Sub RegNo1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegNo1.LostFocus
        ' A typed number is kept and relocked only if it starts with "AK" or "DJ" and characters 3
        ' to 8 are numeric and not the demo digits; anything else is thrown away and the number is
        ' rebuilt below.
        If Microsoft.VisualBasic.Mid(RegNo1.Text, 1, 2) = "AK" Or
            Microsoft.VisualBasic.Mid(RegNo1.Text, 1, 2) = "DJ" Then
            If Microsoft.VisualBasic.Mid(RegNo1.Text, 3, 6) <> "234200" And IsNumeric(Microsoft.VisualBasic.Mid(RegNo1.Text, 3, 6)) Then
                RegNo1.ReadOnly = True      '   do not allow changing by school
                Exit Sub
            End If
        End If

        If oGlobal.demo_OLReg Then
            RegNo1.Text = "AK234200"
            RegNo2.Text = "J"
            RegNo2.ReadOnly = True

        Else
            ' Uses the same choice as Load, written as one condition: the demo name or a stored
            ' name not 9 characters long falls back to the school number, and the Mid with
            ' SRegNo.Length takes its last character.
            If DB_OLReg.OLRegistration(0).FileName = "AK234200J" OrElse DB_OLReg.OLRegistration(0).FileName.Length <> 9 Then
                RegNo1.Text = Microsoft.VisualBasic.Mid(oGlobal.School.SRegNo, 1, 9).Replace("-", "").ToUpper
                RegNo2.Text = Microsoft.VisualBasic.Mid(oGlobal.School.SRegNo, oGlobal.School.SRegNo.Length, 1).ToUpper
            Else
                RegNo1.Text = Microsoft.VisualBasic.Mid(DB_OLReg.OLRegistration(0).FileName, 1, 8).ToUpper
                RegNo2.Text = Microsoft.VisualBasic.Mid(DB_OLReg.OLRegistration(0).FileName, 9, 1).ToUpper
            End If
        End If
        RegNo2.Focus()

    End Sub

    Private Sub RegNo2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegNo2.GotFocus
        RegNo2.SelectAll()
    End Sub

    Private Sub RegNo2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RegNo2.KeyPress
        ' RegNo2 takes only letters, uppercased; backspace passes through, and every other key is
        ' replaced with character code zero.
        If Char.IsLetter(e.KeyChar) Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        Else
            If e.KeyChar <> vbBack Then
                e.KeyChar = ChrW(Keys.None)
            End If
        End If
    End Sub

    Private Sub optPmtRequired_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optPmtRequired.ValueChanged
        ' Values 0 and 1 enable all four card boxes and turn MC and VISA on, leaving AMEX and
        ' Discover as they were; any other value disables and clears all four.
        If optPmtRequired.Value = 0 Or optPmtRequired.Value = 1 Then
            chkMC.Enabled = True
            chkVISA.Enabled = True
            chkAMEX.Enabled = True
            chkDiscover.Enabled = True
            chkMC.Checked = True
            chkVISA.Checked = True
        Else
            chkMC.Enabled = False
            chkVISA.Enabled = False
            chkAMEX.Enabled = False
            chkDiscover.Enabled = False
            chkMC.Checked = False
            chkVISA.Checked = False
            chkAMEX.Checked = False
            chkDiscover.Checked = False
        End If

    End Sub

    Private Sub btnSaveSetup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveSetup.Click
        Dim schoolMgr As New _schoolManager     '   School operations

        '   get the billing cycle names
        Dim cycleName1 As String = ""
        Dim cycleName2 As String = ""
        Dim cycleName3 As String = ""
        Dim cycleName4 As String = ""
        Dim cycleName5 As String = ""
        Dim cycleName6 As String = ""
        Dim cycleName7 As String = ""
        Dim cycleName8 As String = ""
        Dim cycleName9 As String = ""

        ' An unchecked cycle is saved as an empty name, which makes its box load unchecked next
        ' time.
        If chkBillFreq1.Checked = True Then
            cycleName1 = BillFreq1.Text
        End If
        If chkBillFreq2.Checked = True Then
            cycleName2 = BillFreq2.Text
        End If
        If chkBillFreq3.Checked = True Then
            cycleName3 = BillFreq3.Text
        End If
        If chkBillFreq4.Checked = True Then
            cycleName4 = BillFreq4.Text
        End If
        If chkBillFreq5.Checked = True Then
            cycleName5 = BillFreq5.Text
        End If
        If chkBillFreq6.Checked = True Then
            cycleName6 = BillFreq6.Text
        End If
        If chkBillFreq7.Checked = True Then
            cycleName7 = BillFreq7.Text
        End If
        If chkBillFreq8.Checked = True Then
            cycleName8 = BillFreq8.Text
        End If
        If chkBillFreq9.Checked = True Then
            cycleName9 = BillFreq9.Text
        End If

        '       record the setup options to the table
        RegFileName.Text = RegNo1.Text & RegNo2.Text

        ' Arguments go in the order saveOLRegistration expects: file name, payment option, then
        ' AMEX, Discover, MC and VISA, nine cycle names, and the accept-note flag.
        schoolMgr.saveOLRegistration(RegNo1.Text & RegNo2.Text, optPmtRequired.Value _
                                     , chkAMEX.Checked, chkDiscover.Checked _
                                     , chkMC.Checked, chkVISA.Checked _
                                     , cycleName1, cycleName2, cycleName3, _
                                     cycleName4, cycleName5, cycleName6, cycleName7, _
                                     cycleName8, cycleName9, chkAcceptNote.Checked)
        MsgBox("If you have made changes to this page," & vbCr _
               & "make sure to upload your classes again" & vbCr _
               & "so that these changes can take effect.", vbInformation, _
               "Online Registration Setup")
        RegistrationTab.SelectTab(0)

    End Sub

    Private Sub btnSetup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSetup.Click

        RegistrationTab.SelectTab(1)
        btnSaveSetup.Focus()
    End Sub

    Private Sub btnUpload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        RegistrationTab.SelectTab(2)
    End Sub

    Private Sub optClassesAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optClassesAll.CheckedChanged
        ' Unhides every row, undoing the class-space filter.
        For Each row As UltraGridRow In ClassGrid.Rows
            row.Hidden = False
        Next
        lblSelectedClasses.Text = "Selected Classes: " & ClassGrid.Selected.Rows.Count.ToString
        lblTotalClasses.Text = "Total Classes: " & ClassGrid.Rows.VisibleRowCount.ToString
    End Sub

    Private Sub optClassSpace_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optClassSpace.CheckedChanged
        For Each row As UltraGridRow In ClassGrid.Rows
            ' A class is full when ClCur is at or above ClMax; full rows are also deselected so
            ' the selected count leaves out rows the user can no longer see.
            If row.Cells("ClCur").Value >= row.Cells("ClMax").Value Then
                row.Hidden = True
                row.Selected = False
            End If
        Next
        lblSelectedClasses.Text = "Selected Classes: " & ClassGrid.Selected.Rows.Count.ToString
        lblTotalClasses.Text = "Total Classes: " & ClassGrid.Rows.VisibleRowCount.ToString
    End Sub

    Private Sub ClassGrid_AfterSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles ClassGrid.AfterSelectChange
        lblSelectedClasses.Text = "Selected Classes: " & ClassGrid.Selected.Rows.Count.ToString
    End Sub

    Private Sub ClassGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClassGrid.InitializeLayout

    End Sub

    Private Sub ClassGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ClassGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' ClWait above zero marks a waiting list in orange, and a full class gets its type
            ' shown in red, the same full test used by the class-space filter.
            If e.Row.Cells("ClWait").Value > 0 Then
                e.Row.Cells("ClWait").Appearance.BackColor = Color.Orange
            End If
            If e.Row.Cells("ClCur").Value >= e.Row.Cells("ClMax").Value Then
                e.Row.Cells("ClType").Appearance.ForeColor = Color.Red
            End If
            ' Age is filled from the lower and upper age cells, e.g. 5 and 8 give "5 - 8".
            e.Row.Cells("Age").Value = e.Row.Cells("ClLAge").Value & " - " & e.Row.Cells("ClUAge").Value
        End If

    End Sub

    Private Sub ClSortOpt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClSortOpt.ValueChanged
        ' Each option refills Classes with a different query; a value outside 0 to 2 leaves the
        ' grid as it is.
        Select Case ClSortOpt.Value
            Case 0
                ClassesTableAdapter.FillBy0(DB_MainMenu.Classes)
            Case 1
                ClassesTableAdapter.FillBy1(DB_MainMenu.Classes)
            Case 2
                ClassesTableAdapter.FillBy2(DB_MainMenu.Classes)
        End Select
    End Sub

End Class
