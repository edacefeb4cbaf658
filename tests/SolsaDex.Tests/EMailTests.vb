Imports SolsaDex

''' <summary>
''' School data the e-mail and report tests share: a school that sends through the test mail server, and
''' accounts Smith (student Sue in class BALLET, mail code NEWS, an open tuition charge and a payment),
''' Jones (e-mail, nothing owed) and Brown (no e-mail).
''' </summary>
Friend Module MailData

    Friend ReadOnly MailPort As Integer = CInt(If(Environment.GetEnvironmentVariable("SOLSADEX_TEST_SMTP_PORT"), "2526"))
    Friend Smith, Jones, Brown, Sue, Ballet As Integer

    ''' <summary>Sets the school's mail server as Setup Email does and reloads the school as the menu does.</summary>
    Friend Sub UseTestMailServer(Optional ByVal Port As Integer = 0)
        If Port = 0 Then Port = MailPort
        ExecQuery("UPDATE School SET EMailSrvr=?, EMailPort=?, SEMail=?, EMailAuth=0, EMailSig=? WHERE SchID=?",
                  "127.0.0.1", Port, "office@school.test", "Kind regards, New School", oGlobal.SchID)
        Dim menu As MainMenu = SolsaDex.My.MyProject.Forms.MainMenu
        Dim data As DataSet = GetType(MainMenu).GetProperty("DB_MainMenu", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(menu)
        Dim schools As New _schoolManager
        schools.loadSchool(data.Tables("School").Rows(0))
    End Sub

    Friend Sub Seed()
        Smith = NewAccount("Ann", "Smith", "ann@example.com")
        Jones = NewAccount("Bob", "Jones", "bob@example.com")
        Brown = NewAccount("Cy", "Brown", "")
        ExecQuery("UPDATE ChgCode SET GLNo=? WHERE ChgID=1", "4000")
        ExecQuery("UPDATE ChgCode SET GLNo=? WHERE ChgID=2", "4100")
        ExecQuery("INSERT INTO Student (SchID, AcctID, LName, FName, EMail, Status, BirthDate, DateReg, AcctName) VALUES (1,?,?,?,?,0,?,?,?)",
                  Smith, "Smith", "Sue", "sue@example.com", #4/1/2015#, Now.Date, "Smith, Ann")
        Sue = ExecScalarI("SELECT MAX(StuID) FROM Student")
        ExecQuery("INSERT INTO Class (SchID, ClType, ClLevel, ClRoom, ClDay, ClDayNo, ClTime, ClStart, ClStop, ClCur, ClMax, ClInstructor, ClTchID, ClTuition) " &
                  "VALUES (1,?,?,?,?,?,?,?,?,1,10,?,1,?)", "BALLET", "1", "A", "Mon", "1", "1600", "4:00pm", "5:00pm", "Jane Doe", 40)
        Ballet = ExecScalarI("SELECT MAX(ClID) FROM Class")
        ExecQuery("INSERT INTO ClRoster (SchID, ClID, StuID, AcctID, Tuition) VALUES (1,?,?,?,?)", Ballet, Sue, Smith, 40)
        ExecQuery("INSERT INTO Staff (SchID, LName, FName, EMail) VALUES (1,?,?,?)", "Doe", "Jane", "jane@example.com")
        ExecQuery("INSERT INTO MailCode (SchID, MailCode, Description) VALUES (1,?,?)", "NEWS", "Newsletter")
        ExecQuery("INSERT INTO AcctMail (SchID, AcctID, MCode) VALUES (1,?,?)", Smith, "NEWS")
        AddTrans(Smith, Now.Date.AddDays(-20), "Tuition", "4000", 40, 25, "C", "")
        AddTrans(Smith, Now.Date.AddDays(-10), "Payment", "", -15, 0, "P", "C")
        ExecQuery("UPDATE Account SET Balance=25 WHERE AcctID=?", Smith)
    End Sub

    Friend Function NewAccount(ByVal FName As String, ByVal LName As String, ByVal EMail As String) As Integer
        Dim accounts As New _accountManager
        Dim id As Integer = accounts.addAccount(oGlobal.SchID, FName, LName, 0)
        ExecQuery("UPDATE Account SET EMail=? WHERE AcctID=?", EMail, id)
        Return id
    End Function

    Friend Sub AddTrans(ByVal AcctID As Integer, ByVal TDate As Date, ByVal TDesc As String, ByVal GLNo As String, ByVal Amount As Decimal,
                        ByVal Balance As Decimal, ByVal Type As String, ByVal Kind As String)
        ExecQuery("INSERT INTO Trans (SchID, AcctID, TDate, TDesc, GLNo, ChkNo, Amount, Balance, Status, Type, Kind) VALUES (1,?,?,?,?,?,?,?,?,?,?)",
                  AcctID, TDate, TDesc, GLNo, "", Amount, Balance, "", Type, Kind)
    End Sub

    ''' <summary>The messages the mail server filed after the first Count ones.</summary>
    Friend Function MailsSince(ByVal Count As Integer) As List(Of String)
        Return Ui.Mails().Skip(Count).ToList()
    End Function

    Friend Function Header(ByVal Mail As String, ByVal Name As String) As String
        Dim line As String = Mail.Split({vbCrLf, vbLf}, StringSplitOptions.None).FirstOrDefault(Function(l) l.StartsWith(Name & ": "))
        Return If(line Is Nothing, Nothing, line.Substring(Name.Length + 2))
    End Function

    Friend Function Controls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Controls(x)))
    End Function

End Module

Public Class EMailTests

    ''' <summary>
    ''' The e-mail screen: addresses picked from the accounts, a class (its students) and the staff, a
    ''' signature and an attached file; the message goes to the sender with the recipients as blind copy.
    ''' </summary>
    <Fact>
    Public Sub SendsMessageWithAttachmentToChosenRecipientsAsBcc()
        Dim dir As String = TestDb.NewSession()
        Seed()
        UseTestMailServer()
        Dim flyer As String = Path.Combine(dir, "flyer.txt")
        File.WriteAllText(flyer, "Spring recital flyer")
        Dim before As Integer = Ui.Mails().Count

        Dim m As New EMailScrn
        m.Show()
        Application.DoEvents()
        m.btnSelectAddresses.PerformClick()
        m.AccountGrid.Rows.Cast(Of Infragistics.Win.UltraWinGrid.UltraGridRow)().Single(Function(r) r.Cells("AcctID").Value = Jones).Selected = True
        m.btnCopy.PerformClick()
        m.btnSelectAddresses.PerformClick()
        m.EMailAddrTab.SelectedIndex = 2
        m.ClassGrid.Rows(0).Selected = True
        m.btnCopy.PerformClick()
        m.btnSelectAddresses.PerformClick()
        m.EMailAddrTab.SelectedIndex = 4
        m.StaffGrid.Rows(0).Selected = True
        m.btnCopy.PerformClick()
        m.Subject.Text = "Spring recital"
        m.Message.Text = "The recital is on May 1."
        m.btnSignature.PerformClick()
        Ui.Run(Sub() m.btnAttach.PerformClick(), onForm:=Sub(f) PickFile(f, flyer))
        Dim said As List(Of String) = Ui.Run(Sub() m.btnSend.PerformClick())

        Assert.Equal({"Messages sent: 1 of 1"}, said)
        Assert.True(m.IsDisposed)
        Dim mail As String = MailsSince(before).Single()
        Assert.Equal("office@school.test", Header(mail, "To"))
        Assert.Equal("office@school.test, bob@example.com, sue@example.com, jane@example.com", Header(mail, "X-RcptTo"))
        Assert.Equal("Spring recital", Header(mail, "Subject"))
        Assert.Contains("Kind regards, New School", mail)
        Assert.Contains("filename=flyer.txt", mail)
        Assert.Contains(Convert.ToBase64String(Text.Encoding.UTF8.GetBytes("Spring recital flyer")), mail)
    End Sub

    ''' <summary>
    ''' A typed To list is parted on any separator with repeats dropped, then sent in groups of the group
    ''' size, one message a group.
    ''' </summary>
    <Fact>
    Public Sub SendsTypedAddressesInGroupsOfGroupSize()
        TestDb.NewSession()
        UseTestMailServer()
        Dim before As Integer = Ui.Mails().Count
        Dim m As New EMailScrn
        m.Show()
        Application.DoEvents()
        m.ToList.Text = "a@x.test, b@x.test;c@x.test" & vbCrLf & "A@x.test d@x.test,e@x.test"
        m.GroupSize.Value = 2
        m.Subject.Text = "Groups"
        Dim said As List(Of String) = Ui.Run(Sub() m.btnSend.PerformClick())

        Assert.Equal({"Messages sent: 3 of 3"}, said)
        Assert.Equal({"office@school.test, a@x.test, b@x.test", "office@school.test, c@x.test, d@x.test", "office@school.test, e@x.test"},
                     MailsSince(before).Select(Function(x) Header(x, "X-RcptTo")).OrderBy(Function(x) x).ToArray())
    End Sub

    ''' <summary>
    ''' Nothing goes out without addresses or a subject; a group the server refuses is reported, and on
    ''' Cancel the screen stays open with the count of messages sent.
    ''' </summary>
    <Fact>
    Public Sub RefusesOrReportsAMessageThatCannotGo()
        TestDb.NewSession()
        UseTestMailServer(1)
        Dim m As New EMailScrn
        m.Show()
        Application.DoEvents()
        Assert.Equal({"Enter or select the email addresses to send to."}, Ui.Run(Sub() m.btnSend.PerformClick()))
        m.ToList.Text = "a@x.test"
        Assert.Equal({"Enter the subject of the message."}, Ui.Run(Sub() m.btnSend.PerformClick()))
        m.Subject.Text = "Down"
        Dim shown As String = Nothing
        Dim said As List(Of String) = Ui.Run(Sub() m.btnSend.PerformClick(), onForm:=
            Sub(f)
                shown = CType(f, EmailErrorDialog).EmailError.Text
                f.DialogResult = DialogResult.Cancel
            End Sub)
        Assert.StartsWith("Unable to send message 1 of 1 to" & vbCr & "a@x.test", shown)
        Assert.Equal({"Messages sent: 0 of 1"}, said)
        Assert.False(m.IsDisposed)
    End Sub

    ''' <summary>Types the file's path into the open-file dialog and opens it.</summary>
    Private Shared Sub PickFile(ByVal f As Form, ByVal FileName As String)
        Controls(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = FileName
        Controls(f).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
    End Sub

End Class
