''' <summary>
''' Writes and reads GLLink and GLHist rows through __DataBaseCore, one SQL text statement per call.
''' GetGLHist hands back an open reader that its caller must close.
''' </summary>
Public Class GLManager

    Public Sub addGLLink(ByVal SchID As Integer, ByVal RecType As Integer, ByVal AcctID As Integer, ByVal TDate As Date, ByVal GLNo As String, ByVal TDesc As String, ByVal Amount As Decimal, ByVal PType As Integer, ByVal GLName As String, ByVal TID As Integer)

        ' Text fields have their quotes doubled. TDate and Amount use VB's default string
        ' conversion, so their text follows the current culture settings.
        __DataBaseCore.ExecQuery("INSERT INTO GLLink (SchID, RecType, AcctID, TDate, GLNo, TDesc, Amount, PayType, GLName, TID) Values (" & SchID & ", " & RecType & ", " & AcctID & ", '" & TDate & "', '" & GLNo.Replace("'", "''") & "', '" & TDesc.Replace("'", "''") & "', " & Amount & ", " & PType & ", '" & GLName.Replace("'", "''") & "', " & TID & ")")

    End Sub

    Public Sub deleteGLLink(ByVal SchID As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM GLLink WHERE SchID=" & SchID)
    End Sub

    Public Sub addGLHist(ByVal SchID As Integer, ByVal SDate As Date, ByVal EDate As Date, ByVal TDate As Date)

        __DataBaseCore.ExecQuery("INSERT INTO GLHist (SchID, FromDate, ToDate, TransDate) Values (" & SchID & ", '" & SDate & "', '" & EDate & "', '" & TDate & "')")

    End Sub

    Public Function GetGLHist(ByVal SchID As Integer) As System.Data.OleDb.OleDbDataReader

        ' Rows come out with the newest ToDate first. Rows sharing a ToDate are ordered by
        ' FromDate ascending, then by newest TransDate.
        GetGLHist = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM GLHist WHERE SchID=" & SchID & " ORDER BY ToDate DESC, FromDate, TransDate DESC")

    End Function

End Class
