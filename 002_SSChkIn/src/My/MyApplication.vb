Namespace My

    ''' <summary>
    ''' The check-in program's application events. Login is the main form (MyApplication.Designer.vb).
    ''' </summary>
    Partial Friend Class MyApplication

        ''' <summary>
        ''' An error no form catches is shown before the program ends.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MsgBox("Error: ' " & e.Exception.Message & " '" & vbCr & vbCr & "Error Detail:" & vbCr & e.Exception.StackTrace, MsgBoxStyle.Critical, "An Error has Occured in Student Staff Check In")
        End Sub

    End Class

End Namespace
