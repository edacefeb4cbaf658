''' <summary>
''' About dialog that scales itself to the global font and screen factors, then fills its labels
''' from application info, the executable's file time, global database and school settings, and the
''' licence object on Login. Load does the layout and static text first, then calls LoadStatus,
''' which reads licence modes, limits and per-option trial dates from Login.LFile1 and turns them
''' into status text.
''' </summary>
Public NotInheritable Class AboutPelsaLor

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objFileInfo As IO.FileSystemInfo

        ' Fonts are only ever shrunk: a scale of 1 or more leaves them unchanged. Only the form's
        ' direct child controls are visited.
        If oGlobal.FontScale < 1 Then
            For Each ctl As Object In Me.Controls
                ctl.font = New System.Drawing.Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = CInt(Me.Width * oGlobal.ScreenSize)
            Me.Height = CInt(Me.Height * oGlobal.ScreenSize)
        End If
        ' Centering runs after resizing so the position is based on the final width and height.
        Me.CenterToParent()
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName & String.Format(" - Version: {0}", Application.ProductVersion)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        objFileInfo = My.Computer.FileSystem.GetFileInfo(Application.ExecutablePath)
        Me.ProgDate.Text = objFileInfo.LastWriteTime.ToShortDateString
        Me.ProgPath.Text = Application.StartupPath
        Me.DataPath.Text = oGlobal.DBPath & oGlobal.DBName
        ' The stored version string is split after its first character, so "123" shows as "1.23".
        ' The string must have at least one character.
        Me.DBVersion.Text = "Database Version: " & _
            oGlobal.DBVersion.Substring(0, 1) & "." & oGlobal.DBVersion.Substring(1)
        Me.RegNo.Text = oGlobal.School.SRegNo

        LoadStatus()
    End Sub
    Private Sub LoadStatus()
        Dim iDays As Integer
        Dim dTemp As Date
        Dim sTemp As String

        ' Any other mode code matches no case and leaves the label's design-time text.
        Select Case Login.LFile1.ExpireMode
            Case "N" ' no expire
                Me.lblProgMode.Text = "Registered"
            Case "P" ' pay period
                Me.lblProgMode.Text = "Time Payment"
            Case "D" 'demo - no good
                Me.lblProgMode.Text = "UnRegistered"
        End Select
        ' A student limit of zero means no limit.
        If Login.LFile1.GetUserNumber(4) = 0 Then
            Me.lblMaxStudents.Text = "Unlimited Students"
        Else
            Me.lblMaxStudents.Text = Login.LFile1.GetUserNumber(4).ToString & " Students"
        End If
        Me.lblNetworkUsers.Text = Login.LFile1.FloatingUsersCount.ToString & " / " & Login.LFile1.FloatingUsersAllowed.ToString
        If Login.LFile1.GetUserOption(1) = True Then
            Me.lblPointofSale.Text = "Registered"
        Else
            ' The text "0/0/0" means no trial date is stored, and it is shown as 30 days left.
            sTemp = Login.LFile1.GetUserDate(1)
            If sTemp = "0/0/0" Then
                iDays = 30
            Else
                Dim sMonth As String
                Dim sDay As String
                Dim sYear As String
                ' The text between the first and second slashes goes into sMonth, and the text
                ' before the first slash goes into sDay.
                sMonth = Mid(sTemp, InStr(sTemp, "/") + 1, InStr(InStr(sTemp, "/") + 1, sTemp, "/") - InStr(sTemp, "/") - 1)
                sDay = Microsoft.VisualBasic.Left(sTemp, InStr(sTemp, "/") - 1)
                sYear = Mid(sTemp, InStrRev(sTemp, "/") + 1)
                ' DateSerial takes sDay as the month and sMonth as the day. So "3/15/y" gives
                ' month 3, day 15.
                dTemp = DateSerial(CInt(sYear), CInt(sDay), CInt(sMonth))
                ' This counts the days from today to the trial end. A count of zero or less shows
                ' as expired.
                iDays = CInt(DateDiff(DateInterval.Day, Now.Date, dTemp))
            End If
            If iDays > 0 Then
                Me.lblPointofSale.Text = "Trial: " & iDays.ToString & " Days Left"
            Else
                Me.lblPointofSale.Text = "Trial Expired"
            End If
        End If
        ' This option has no trial countdown, only registered or demonstration.
        If Login.LFile1.GetUserOption(4) = True Then
            Me.lblOnlineRegistration.Text = "Registered"
        Else
            Me.lblOnlineRegistration.Text = "Demonstration mode"
        End If
        If Login.LFile1.GetUserOption(2) = True Then
            Me.lblStudentCheckIn.Text = "Registered"
        Else
            ' This uses the same date parsing and 30-day default as the Point of Sale option
            ' above, but with date slot 2.
            sTemp = Login.LFile1.GetUserDate(2)
            If sTemp = "0/0/0" Then
                iDays = 30
            Else
                Dim sMonth As String
                Dim sDay As String
                Dim sYear As String
                sMonth = Mid(sTemp, InStr(sTemp, "/") + 1, InStr(InStr(sTemp, "/") + 1, sTemp, "/") - InStr(sTemp, "/") - 1)
                sDay = Microsoft.VisualBasic.Left(sTemp, InStr(sTemp, "/") - 1)
                sYear = Mid(sTemp, InStrRev(sTemp, "/") + 1)
                dTemp = DateSerial(CInt(sYear), CInt(sDay), CInt(sMonth))
                iDays = CInt(DateDiff(DateInterval.Day, Now.Date, dTemp))
            End If
            If iDays > 0 Then
                Me.lblStudentCheckIn.Text = "Trial: " & iDays.ToString & " Days Left"
            Else
                Me.lblStudentCheckIn.Text = "Trial Expired"
            End If
        End If

    End Sub
    ''' <summary>
    ''' Closing only dismisses the dialog and changes no settings.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
