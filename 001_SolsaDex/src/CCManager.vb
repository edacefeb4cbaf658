''' <summary>
''' Records and clears rows of the ccPayment table through __DataBaseCore.ExecQuery, building each
''' SQL statement as text with literal values.
''' </summary>
Public Class CCManager

    Public Sub addCCPayment(ByVal SchID As Integer, ByVal AName As String, ByVal CCNo As String, ByVal CCExp As String, ByVal Amt As Decimal, ByVal Status As String)

        ' Single quotes in text values are doubled so they stay inside the SQL literals. Amt uses
        ' the invariant culture, so 12.5 is written as 12.5, never 12,5. ProcDate is today's date
        ' as yyyy-MM-dd.
        __DataBaseCore.ExecQuery("Insert into ccPayment (SchID, AccountName, CardNo, CCDate, Amount, Status, ProcDate) Values (" & SchID & ", '" & AName.Replace("'", "''") & "', '" & CCNo.Replace("'", "''") & "', '" & CCExp.Replace("'", "''") & "', " & Amt.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", '" & Status.Replace("'", "''") & "', '" & Now.Date.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture) & "')")

    End Sub

    Public Sub clrCCPayment(ByVal SchID As Integer)

        __DataBaseCore.ExecQuery("Delete from ccPayment where SchID=" & SchID)

    End Sub

End Class
