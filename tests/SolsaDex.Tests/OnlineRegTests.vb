Imports SolsaDex

''' <summary>
''' Online Registration fetches the school's registration file ("number.reg") by FTP from the test server that
''' tests/run starts on 127.0.0.1:2121, whose root is $SOLSADEX_TEST_FTPROOT, and processes each family in it through
''' OnlineRegAcct. The form is opened directly, behind the demo mode and date cut-off of the main menu.
''' </summary>
Public Class OnlineRegTests

    ''' <summary>Opens the form with the school's registration number set on its setup page.</summary>
    Private Shared Function OpenOnlineRegistration(ByVal regNo As String) As OnlineRegistration
        SolsaDex.My.MySettings.Default.Item("OLRegFtpHost") = "127.0.0.1:2121"
        Dim olr As OnlineRegistration = SolsaDex.My.MyProject.Forms.OnlineRegistration
        Ui.Run(AddressOf olr.Show)
        olr.btnSetup.PerformClick()
        olr.RegNo1.Text = regNo.Substring(0, 8)
        olr.RegNo2.Text = regNo.Substring(8)
        Ui.Run(AddressOf olr.btnSaveSetup.PerformClick)
        Return olr
    End Function

    ''' <summary>Presses Download Registrations with the left button; returns the messages shown.</summary>
    Private Shared Function Download(ByVal olr As OnlineRegistration) As List(Of String)
        Return Ui.Run(Sub() GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                          Invoke(olr.btnDownload, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)}))
    End Function

    Private Shared Sub PutOnServer(ByVal fileName As String, ByVal ParamArray lines() As String)
        File.WriteAllText(Path.Combine(Environment.GetEnvironmentVariable("SOLSADEX_TEST_FTPROOT"), fileName), String.Join(vbCrLf, lines) & vbCrLf)
    End Sub

    ''' <summary>
    ''' Processes the downloaded registrations as the office does: for each family a new account, and when enrolling,
    ''' each student registered and enrolled in the classes asked for, a registration charge of 25.00, the tuition
    ''' charge offered and a payment of 40.00; no confirmation mail. Returns the errors met on the way.
    ''' </summary>
    Private Shared Function Process(ByVal olr As OnlineRegistration, ByVal enroll As Boolean) As List(Of String)
        Dim errors As New List(Of String)
        Ui.Run(AddressOf olr.btnProcess.PerformClick, DialogResult.No,
            Sub(f)
                If TypeOf f Is OnlineRegAcct Then
                    Dim a As OnlineRegAcct = f
                    ' Posted, so that the tick returns and answers the dialogs each step opens.
                    a.BeginInvoke(New MethodInvoker(
                        Sub()
                            Try
                                a.btnAcctNew.PerformClick()
                                If enroll Then
                                    For Each reg As Button In {a.btnReg1, a.btnReg2, a.btnReg3, a.btnReg4, a.btnReg5, a.btnReg6}
                                        If Not reg.Enabled Then Continue For
                                        reg.PerformClick()
                                        Application.DoEvents()
                                        For i As Integer = 0 To a.ClassGrid1.Rows.Count - 1
                                            If Not a.ClassGrid1.Rows(i).Hidden Then ClickCell(a.ClassGrid1, "Enroll", i)
                                        Next
                                        a.btnNextStudent.PerformClick()
                                    Next
                                    a.btnRegCharge.PerformClick()
                                    a.btnTuitCharge.PerformClick()
                                    a.btnEnterPayment.PerformClick()
                                End If
                                a.btnAcctNext.PerformClick()
                            Catch ex As Exception
                                errors.Add(ex.ToString())
                                a.Close()
                            End Try
                        End Sub))
                ElseIf TypeOf f Is EnterRegTuitChg Then
                    If CType(f, EnterRegTuitChg).ChgType = "R" Then CType(f, EnterRegTuitChg).TAmt.Text = "25.00"
                    Enter(f, CType(f, EnterRegTuitChg).btnEnter, errors)
                ElseIf TypeOf f Is EnterPayment Then
                    CType(f, EnterPayment).TAmt.Text = "40.00"
                    Enter(f, CType(f, EnterPayment).btnEnter, errors)
                Else
                    f.DialogResult = DialogResult.Cancel
                End If
            End Sub)
        Return errors
    End Function

    ''' <summary>Enters a charge or payment dialog; one that cannot be entered is cancelled and reported.</summary>
    Private Shared Sub Enter(ByVal f As Form, ByVal enter As Button, ByVal errors As List(Of String))
        f.BeginInvoke(New MethodInvoker(Sub()
                                            enter.PerformClick()
                                            If f.Visible Then errors.Add(f.Text & " not entered") : f.DialogResult = DialogResult.Cancel
                                        End Sub))
    End Sub

    <Fact>
    Public Sub DownloadsAndProcessesARegistration()
        Dim dir As String = TestDb.NewSession()
        Dim clID As Integer = New _classManager().addClass(New ClassRec With {.ClType = "Ballet", .ClLevel = "1", .ClRoom = "A",
            .ClDay = "Mon", .ClTime = "1600", .ClStart = "4:00pm", .ClStop = "5:00pm", .ClMax = 20, .ClTuition = 50, .ClDayNo = 1,
            .ClLength = 60, .ClLAge = 5, .ClUAge = 12})
        PutOnServer("AK123456X.reg",
            "!Account,""Ann"",""Smith"",""12 Oak St"",""Springfield"",""IL"",""62701"",""217-555-0101"",""ann@example.com""",
            "!Parent1,""Ann Smith"",""217-555-0101"",""""",
            "!Pterms,""3""",
            "!Student,""Emma"",""Smith"","""","""","""",""5/14/2012"",""F"",""Lincoln"",""6""",
            "!Allergy,""Peanuts""",
            "!Class,""" & clID & """",
            "!End")
        Dim olr As OnlineRegistration = OpenOnlineRegistration("AK123456X")

        Assert.Empty(Download(olr))
        Assert.True(File.Exists(Path.Combine(dir, "AK123456X.reg")))
        Assert.Equal(" - Ann Smith", olr.ListBox1.Items(0))
        Assert.True(olr.btnProcess.Visible)

        Assert.Empty(Process(olr, True))
        Dim acctID As Integer = __DataBaseCore.ExecScalarI("SELECT AcctID FROM Account WHERE LName='Smith' AND FName='Ann'")
        Assert.Equal("12 Oak St", __DataBaseCore.ExecScalarStr("SELECT Address FROM Account WHERE AcctID=?", acctID))
        Assert.Equal(3, __DataBaseCore.ExecScalarI("SELECT BillingFreq FROM Account WHERE AcctID=?", acctID))
        Dim stuID As Integer = __DataBaseCore.ExecScalarI("SELECT StuID FROM Student WHERE AcctID=? AND FName='Emma'", acctID)
        Assert.Equal("Peanuts", __DataBaseCore.ExecScalarStr("SELECT Allergies FROM Student WHERE StuID=?", stuID))
        Assert.Equal(1, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM ClRoster WHERE StuID=? AND ClID=?", stuID, clID))
        Assert.Equal(25, __DataBaseCore.ExecScalarI("SELECT Amount FROM Trans WHERE AcctID=? AND Type='C' AND Kind='R'", acctID))
        Assert.Equal(150, __DataBaseCore.ExecScalarI("SELECT Amount FROM Trans WHERE AcctID=? AND Type='C' AND Kind='T'", acctID))
        Assert.Equal(-40, __DataBaseCore.ExecScalarI("SELECT Amount FROM Trans WHERE AcctID=? AND Type='P'", acctID))
        Assert.False(File.Exists(Path.Combine(dir, "AK123456X.reg")))
        Assert.True(olr.btnDownload.Enabled)
    End Sub

    ''' <summary>
    ''' A family without an account name is filed under its first parent's name, and takes nothing from the family
    ''' before it (here the second parent).
    ''' </summary>
    <Fact>
    Public Sub AFamilyWithoutANameTakesItsParentsName()
        TestDb.NewSession()
        PutOnServer("AK222222B.reg",
            "!Account,""Ann"",""Smith""",
            "!Parent2,""Bob Smith"",""217-555-0103"",""""",
            "!End",
            "!Account,"""",""""",
            "!Parent1,""Maria Lee"",""217-555-0201"",""""",
            "!Student,""Mia"",""Lee""",
            "!End")
        Dim olr As OnlineRegistration = OpenOnlineRegistration("AK222222B")
        Download(olr)
        Assert.Equal(" - 'No Account Name'", olr.ListBox1.Items(1))
        Assert.Empty(Process(olr, False))
        Assert.Equal("Bob Smith", __DataBaseCore.ExecScalarStr("SELECT P2Name FROM Account WHERE LName='Smith'"))
        Assert.Equal("Maria", __DataBaseCore.ExecScalarStr("SELECT FName FROM Account WHERE LName='Lee'"))
        Assert.Equal("", __DataBaseCore.ExecScalarStr("SELECT P2Name FROM Account WHERE LName='Lee'"))
    End Sub

    <Fact>
    Public Sub NothingWaitingOnTheServer()
        Dim dir As String = TestDb.NewSession()
        Dim olr As OnlineRegistration = OpenOnlineRegistration("AK333333C")
        Dim said As List(Of String) = Download(olr)
        Assert.Contains("no online registrations", said.Single())
        Assert.False(File.Exists(Path.Combine(dir, "AK333333C.reg")))
        Assert.True(olr.btnDownload.Enabled)
        Assert.False(olr.btnProcess.Visible)
    End Sub

End Class
