' Sets up secure-protocol settings at startup and handles any unhandled exception by showing it,
' appending its details to a log file and telling the user where the log is. Startup records in
' oGlobal.TLS_ver which protocol steps succeeded, and the error handler builds its log path from
' oGlobal.INIPath.
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' TLS_ver ends as the sum of the steps that succeed: 0 if neither, 1 for the first
            ' only, 2 for the second only, 3 for both.
            oGlobal.TLS_ver = 0
            Try
                Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls
                oGlobal.TLS_ver = 1
            Catch ex As Exception

            End Try
            ' Each step has its own Try, so a failure here keeps the first step's result.
            Try
                Net.ServicePointManager.SecurityProtocol += 3840
                oGlobal.TLS_ver += 2
            Catch ex As Exception

            End Try


        End Sub

        Private Sub DanceWorks_Exception(ByVal sender As Object, ByVal e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MsgBox("Error: ' " & e.Exception.Message & " '" & vbCr & vbCr & "Error Detail:" & vbCr & e.Exception.StackTrace, MsgBoxStyle.Critical, "An Error has Occured in DanceWorks")
            ' True opens the log in append mode, so each error is added after earlier ones.
            Dim fs As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(oGlobal.INIPath & "\Documents\DWError.txt", True)
            fs.WriteLine("DanceWorks Error Occurred " & Now.Date.ToShortDateString & " at " & Now.TimeOfDay.ToString & vbCr)
            fs.WriteLine(e.Exception.Message & vbCr)
            fs.WriteLine(e.Exception.StackTrace & vbCr)
            fs.WriteLine("Source of Error: " & e.Exception.Source & vbCr)
            fs.WriteLine("Target Site: " & e.Exception.TargetSite.ToString & vbCr)
            fs.Close()
            MsgBox("Error data saved in file" & vbCr & oGlobal.INIPath & "\Documents\DWError.txt" & vbCr & vbCr & "DanceWorks is exiting now.", MsgBoxStyle.Information, "Error Data Saved")

        End Sub

    End Class
    
End Namespace
