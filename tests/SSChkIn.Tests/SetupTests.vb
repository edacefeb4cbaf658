''' <summary>Setup (the administrator's menu): the check-in settings are saved when it closes; the school's time types.</summary>
Public Class SetupTests

    <Fact>
    Public Sub CheckInSettingsAreSaved()
        TestDb.NewSession()
        TestDb.LogIn("ADMIN", "ADMIN")
        ' The settings are saved when Setup closes through Exit, so nothing is saved before
        ' btnExit.
        Ui.Run(Sub() TestDb.Menu().MenuSetup.PerformClick(), onForm:=
            Sub(f)
                Dim s As Setup = CType(f, Setup)
                s.EachClass.Checked = True
                s.PriorTo.Value = 20
                s.AbsentAfter.Value = 5
                ' BaudRate's items are strings, so the string "4800" is selected.
                s.BaudRate.SelectedItem = "4800"
                s.btnExit.PerformClick()
            End Sub)
        ' ComPort is not changed here, so 'USB' is the value the new session starts with.
        ' EachClass<>0 accepts any nonzero true value.
        Assert.Equal(1, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM SChkIn WHERE SchID=1 AND EachClass<>0 AND PriorTo=20 AND AbsentAfter=5 AND ComPort='USB' AND BaudRate=4800"))
    End Sub

    ''' <summary>The reader port picked is saved by its whole name, and the kiosk opens it.</summary>
    <Fact>
    Public Sub ReaderPortIsSavedWholeAndOpened()
        TestDb.NewSession()
        TestDb.LogIn("ADMIN", "ADMIN")
        Ui.Run(Sub() TestDb.Menu().MenuSetup.PerformClick(), onForm:=
            Sub(f)
                ' The full device path is picked, slashes and all.
                CType(f, Setup).ComPort.SelectedItem = "/dev/ttyS0"
                CType(f, Setup).btnExit.PerformClick()
            End Sub)
        Assert.Equal("/dev/ttyS0", __DataBaseCore.ExecScalarStr("SELECT ComPort FROM SChkIn WHERE SchID=1"))
        Dim opened As String = Nothing
        Dim said As List(Of String) = Ui.Run(Sub() TestDb.Menu().MenuCheckIn.PerformClick(), onForm:=
            Sub(f)
                Dim k As StudentCheckIn = CType(f, StudentCheckIn)
                ' PortName is read only when the port is open, so "opened" stays Nothing if the
                ' kiosk did not open it.
                If k.CommPort.IsOpen Then opened = k.CommPort.PortName
                k.btnCancel.PerformClick()
            End Sub)
        Assert.Empty(said)
        Assert.Equal("/dev/ttyS0", opened)
    End Sub

    ''' <summary>A time type of the school's own (7 on) is deleted only while no hours entry has it.</summary>
    <Fact>
    Public Sub TimeTypeInUseIsNotDeleted()
        TestDb.NewSession()
        __DataBaseCore.ExecQuery("INSERT INTO StaffHoursType (Type, Description) VALUES (7, 'Studio')")
        __DataBaseCore.ExecQuery("INSERT INTO StaffHoursType (Type, Description) VALUES (8, 'Travel')")
        ' An hours entry of type 8 puts Travel in use, while Studio (7) has none.
        __DataBaseCore.ExecQuery("INSERT INTO StaffHours (SchID, StaffID, SDate, EDate, Hours, Type) VALUES (1, 3, ?, ?, 1, 8)", Today, Today)
        TestDb.LogIn("ADMIN", "ADMIN")
        ' Yes answers the delete question.
        Dim said As List(Of String) = Ui.Run(Sub() TestDb.Menu().MenuSetup.PerformClick(), DialogResult.Yes,
            Sub(f)
                Dim s As Setup = CType(f, Setup)
                ' In the grid's order, row 7 holds Travel and row 6 holds Studio. Travel is
                ' refused without a question, and only Studio is asked about.
                Ui.ClickCellButton(s.HoursGrid, 7, "Delete")
                Ui.ClickCellButton(s.HoursGrid, 6, "Delete")
            End Sub)
        Assert.Equal({"This time type is in use and cannot be deleted.", "Delete Studio?"}, said)
        Assert.Equal("Travel", __DataBaseCore.ExecScalarStr("SELECT Description FROM StaffHoursType WHERE Type=8"))
        Assert.Equal(0, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM StaffHoursType WHERE Type=7"))
    End Sub

End Class
