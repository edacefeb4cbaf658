' When the setup form closes, its handler disposes each table adapter, then DB_Setup, then the
' form itself, and finally forces a garbage collection.
Partial Public Class SetupSystem
    Inherits System.Windows.Forms.Form

    '=============================================( SetupSystem.FormClosed )=====
    Private Sub SetupSystem_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        'Free Up System Resources
        Me.AcctAlertTableAdapter.Dispose()
        Me.AcctBillingTableAdapter.Dispose()
        Me.AcctSourceTableAdapter.Dispose()
        Me.AcctStuFeeTableAdapter.Dispose()
        Me.ChgCodeTableAdapter.Dispose()
        Me.ClRoomTableAdapter.Dispose()
        Me.MailCodeTableAdapter.Dispose()
        Me.SchoolTableAdapter.Dispose()
        Me.SkillsTableAdapter.Dispose()
        Me.StuDoctorTableAdapter.Dispose()
        Me.StuSchoolTableAdapter.Dispose()
        Me.TuitionClassTableAdapter.Dispose()
        Me.TuitionTimeTableAdapter.Dispose()
        Me.UsersTableAdapter.Dispose()
        Me.StudentTableAdapter.Dispose()
        ' DB_Setup is disposed only after every adapter above has been released.
        Me.DB_Setup.Dispose()
        MyBase.Dispose()
        ' Forces an immediate collection rather than waiting for the runtime's next scheduled
        ' pass.
        GC.Collect()
    End Sub 'SetupSystem.FormClosed
End Class
