''' <summary>
''' Looks up ChgCode rows through __DataBaseCore, either filling a caller-supplied ChgCode object or
''' returning an open reader for a list.
''' </summary>
Public Class ChgCodeManager

    ''' <summary>
    ''' Fills the caller's ChgCode from the first row matching both SchID and GLNo and returns True.
    ''' With no match it returns False and leaves ChgCode unchanged. ChgCode must already be an
    ''' instance.
    ''' </summary>
    Public Function getChgCodeFromGLNo(ByVal SchID As Integer, ByVal GLNo As String, ByRef ChgCode As ChgCode) As Boolean
        Dim dr As System.Data.OleDb.OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("Select * from ChgCode where SchID=" & SchID & " and GLNo='" & GLNo.Replace("'", "''") & "'")
        Try
            If dr.Read() Then
                ChgCode.SetFromDataReader(dr)
                getChgCodeFromGLNo = True
            Else
                'no chg codes
                getChgCodeFromGLNo = False
            End If
        Finally
            ' Finally closes the reader even when SetFromDataReader throws on a null column.
            dr.Close()
        End Try

    End Function

    Public Function getChgCodeFromId(ByRef ChgID As Integer, ByRef ChgCode As ChgCode) As Boolean
        ' Filters on ChgID alone, with no SchID condition.
        Dim dr As System.Data.OleDb.OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("Select * from ChgCode where ChgID=" & ChgID)
        Try
            If dr.Read() Then
                ChgCode.SetFromDataReader(dr)
                getChgCodeFromId = True
            Else
                'no chg codes
                getChgCodeFromId = False
            End If
        Finally
            dr.Close()
        End Try

    End Function

    ''' <summary>
    ''' Returns an open reader sorted by ChgDesc that the caller must close. It holds only three
    ''' columns, so ChgCode.SetFromDataReader cannot consume it.
    ''' </summary>
    Public Function getChgCodes(ByRef SchID As Integer) As System.Data.OleDb.OleDbDataReader

        getChgCodes = __DataBaseCore.ExecQueryReturnDR("Select ChgDesc,ChgID,GLNo from ChgCode where SchID=" & SchID & " order by ChgDesc")

    End Function

End Class
