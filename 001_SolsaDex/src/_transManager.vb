Imports System.Data.OleDb

''' <summary>
''' Work on the Trans table, the TransPair rows that apply payments, credits and refunds to
''' charges, the ChgHist posting history and the posting status of POS invoices.
''' Trans.Type is C (charge), P (payment), M (credit) or R (refund). Charges are stored positive;
''' payments, credits and refunds negative. A charge's Balance is what is still owed on it, a
''' payment's or credit's (negative) Balance what is still unapplied; a refund is fully paired when
''' entered and keeps a zero Balance. A void row has Status V and a zero Balance.
''' A pair holds a positive Amount and its STax part: 0 the charge net of tax, 1 sales tax 1, 2 sales
''' tax 2. The card-processor calls are written in another part of this class.
''' </summary>
Partial Public Class _transManager

#Region "Adding transactions"

    ''' <summary>
    ''' Adds a charge of Amount plus the sales tax its Tax code gives and returns the stored total.
    ''' </summary>
    Public Function addCharge(ByVal SchID As Integer, ByVal AcctID As Integer, ByVal TDate As Date, ByVal TDesc As String, ByVal GLNo As String, ByVal Amount As Decimal, ByVal Kind As String, ByVal Tax As Integer, ByVal POSTrans As Boolean, ByVal POSInv As Integer, ByVal ST1Rate As Single, ByVal ST2Rate As Single, ByVal CCRecNo As Integer) As Decimal
        Dim STax1, STax2 As Decimal
        Dim Total As Decimal = CalcTax(Amount, Tax, ST1Rate, ST2Rate, STax1, STax2)
        addTrans(SchID, AcctID, TDate, TDesc, GLNo, "", Total, Total, STax1, STax2, "C", Kind, "", "", "", CCRecNo, POSTrans, POSInv, ".")
        Return Total
    End Function

    ''' <summary>
    ''' The charge of a point-of-sale invoice: Amount already holds the tax ST1 and ST2. Returns
    ''' the new TID.
    ''' </summary>
    Public Function addPOSCharge(ByVal AcctID As Integer, ByVal TDate As Date, ByVal TDesc As String, ByVal GLNo As String, ByVal Amount As Decimal, ByVal ST1 As Decimal, ByVal ST2 As Decimal, ByVal POSInv As Integer) As Integer
        Return addTrans(oGlobal.SchID, AcctID, TDate, TDesc, GLNo, "", Amount, Amount, ST1, ST2, "C", "P", "", "", "", 0, True, POSInv, ".")
    End Function

    ''' <summary>
    ''' Records a payment of Amount (given positive), all of it unapplied, and returns its TID.
    ''' Kind is the payment type letter; EVOTransID is "." for a payment not made through the card
    ''' processor.
    ''' </summary>
    Public Function addPayment(ByVal SchID As Integer, ByVal AcctID As Integer, ByVal TDate As Date, ByVal TDesc As String, ByVal ChkNo As String, ByVal Amount As Decimal, ByVal Kind As String, ByVal CCard As String, ByVal CCDate As String, ByVal CCAuth As String, ByVal EVOTransID As String, ByVal POSTrans As Boolean, ByVal POSInv As Integer) As Integer
        Return addTrans(SchID, AcctID, TDate, TDesc, "", ChkNo, -Amount, -Amount, 0, 0, "P", Kind, CCard, CCDate, CCAuth, 0, POSTrans, POSInv, EVOTransID)
    End Function

    ''' <summary>
    ''' Records a credit of Amount (given positive), all of it unapplied, and returns its TID.
    ''' </summary>
    Public Function addCredit(ByVal SchID As Integer, ByVal AcctID As Integer, ByVal TDate As Date, ByVal TDesc As String, ByVal Amount As Decimal, ByVal POSTrans As Boolean, ByVal POSInv As Integer) As Integer
        Return addTrans(SchID, AcctID, TDate, TDesc, "", "Credit", -Amount, -Amount, 0, 0, "M", "M", "", "", "", 0, POSTrans, POSInv, ".")
    End Function

    ''' <summary>
    ''' Records a refund of Amount (given positive, tax STax1 and STax2 included) and pairs it at
    ''' once with the payment PmtTID (0: no payment), split into its net and tax parts. The caller
    ''' moves the payment's own balance. Returns the refund's TID.
    ''' </summary>
    Public Function addRefund(ByVal SchID As Integer, ByVal AcctID As Integer, ByVal TDate As Date, ByVal TDesc As String, ByVal GLNo As String, ByVal ChkNo As String, ByVal Amount As Decimal, ByVal STax1 As Decimal, ByVal STax2 As Decimal, ByVal Kind As String, ByVal CCard As String, ByVal CCDate As String, ByVal CCAuth As String, ByVal EVOTransID As String, ByVal POSInv As Integer, ByVal PmtTID As Integer) As Integer
        Dim POSTrans As Boolean = POSInv > 0
        Dim TID As Integer = addTrans(SchID, AcctID, TDate, TDesc, GLNo, ChkNo, -Amount, 0, -STax1, -STax2, "R", Kind, CCard, CCDate, CCAuth, 0, POSTrans, POSInv, EVOTransID)
        Dim Net As Decimal = Amount - STax1 - STax2
        If Net > 0 Then addTransPair(SchID, AcctID, TDate, TID, PmtTID, Net, "N", 0, POSTrans)
        If STax1 > 0 Then addTransPair(SchID, AcctID, TDate, TID, PmtTID, STax1, "N", 1, POSTrans)
        If STax2 > 0 Then addTransPair(SchID, AcctID, TDate, TID, PmtTID, STax2, "N", 2, POSTrans)
        Return TID
    End Function

    ''' <summary>
    ''' Applies Amount of payment or credit PmtID to the STax part of charge ChgID. The balances of
    ''' both are moved by the caller.
    ''' </summary>
    Public Sub addTransPair(ByVal SchID As Integer, ByVal AcctID As Integer, ByVal PDate As Date, ByVal ChgID As Integer, ByVal PmtID As Integer, ByVal Amount As Decimal, ByVal Status As String, ByVal STax As Integer, ByVal POSTrans As Boolean)
        __DataBaseCore.ExecQuery("INSERT INTO TransPair (SchID, PDate, AcctID, ChgID, PmtID, Amount, Status, POSTrans, STax) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)", _
            SchID, PDate, AcctID, ChgID, PmtID, Math.Round(Amount, 2), Cut(Status, 1), POSTrans, STax)
    End Sub

    ''' <summary>
    ''' One posting run of tuition ("T") or account charges ("A").
    ''' </summary>
    Public Sub addChgHist(ByVal SchID As Integer, ByVal ChgDate As Date, ByVal ChgTotal As Decimal, ByVal ChgAccts As Integer, ByVal ChgBillingCycle As Integer, ByVal ChgType As Char)
        __DataBaseCore.ExecQuery("INSERT INTO ChgHist (SchID, ChgDate, ChgTotal, ChgAccts, ChgBillingCycle, ChgType) VALUES (?, ?, ?, ?, ?, ?)", _
            SchID, ChgDate, Math.Round(ChgTotal, 2), ChgAccts, ChgBillingCycle, CStr(ChgType))
    End Sub

    ''' <summary>
    ''' Returns Amount with its sales tax and fills the two tax amounts. Tax codes follow the
    ''' Setup list: 0 none, 1 tax 1, 2 tax 2, 3 both on the amount, 4 compound (tax 2 also on tax
    ''' 1). The rates are fractions (0.06 for 6%).
    ''' </summary>
    Public Function CalcTax(ByVal Amount As Decimal, ByVal Tax As Integer, ByVal ST1Rate As Single, ByVal ST2Rate As Single, ByRef STax1 As Decimal, ByRef STax2 As Decimal) As Decimal
        STax1 = 0
        STax2 = 0
        Select Case Tax
            Case 1
                STax1 = Math.Round(Amount * CDec(ST1Rate), 2)
            Case 2
                STax2 = Math.Round(Amount * CDec(ST2Rate), 2)
            Case 3
                STax1 = Math.Round(Amount * CDec(ST1Rate), 2)
                STax2 = Math.Round(Amount * CDec(ST2Rate), 2)
            Case 4
                STax1 = Math.Round(Amount * CDec(ST1Rate), 2)
                STax2 = Math.Round((Amount + STax1) * CDec(ST2Rate), 2)
        End Select
        Return Math.Round(Amount, 2) + STax1 + STax2
    End Function

#End Region

#Region "Balances, voids and status"

    ''' <summary>
    ''' Moves the balance of the transaction by Amount (payments and credits move toward zero by a
    ''' positive amount, charges by a negative one).
    ''' </summary>
    Public Sub updateTransBalance(ByVal TID As Integer, ByVal AcctID As Integer, ByVal Amount As Decimal)
        __DataBaseCore.ExecQuery("UPDATE Trans SET Balance=? WHERE TID=? AND AcctID=?", Math.Round(getBalance(TID) + Amount, 2), TID, AcctID)
    End Sub

    Public Sub setTransBalance(ByVal TID As Integer, ByVal Balance As Decimal)
        __DataBaseCore.ExecQuery("UPDATE Trans SET Balance=? WHERE TID=?", Math.Round(Balance, 2), TID)
    End Sub

    ''' <summary>
    ''' Sets both the amount and the balance of a payment, e.g. to the sale total when change is
    ''' given back.
    ''' </summary>
    Public Sub updatePmtAmountBalance(ByVal TID As Integer, ByVal AcctID As Integer, ByVal Amount As Decimal)
        __DataBaseCore.ExecQuery("UPDATE Trans SET Amount=?, Balance=? WHERE TID=? AND AcctID=?", Math.Round(Amount, 2), Math.Round(Amount, 2), TID, AcctID)
    End Sub

    ''' <summary>
    ''' Removes every pair of the charge or refund ChgID and gives each payment or credit back what
    ''' was applied from it. Returns the total released.
    ''' </summary>
    Public Function voidTPairByChg(ByVal ChgID As Integer, ByVal AcctID As Integer) As Decimal
        Dim Released As Decimal = 0
        Dim Pairs As New List(Of KeyValuePair(Of Integer, Decimal))
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT PmtID, Amount FROM TransPair WHERE ChgID=?", ChgID)
            While dr.Read
                Pairs.Add(New KeyValuePair(Of Integer, Decimal)(CInt(dr.Item("PmtID")), CDec(dr.Item("Amount"))))
            End While
        End Using
        For Each Pair As KeyValuePair(Of Integer, Decimal) In Pairs
            If Pair.Key > 0 Then
                __DataBaseCore.ExecQuery("UPDATE Trans SET Balance=? WHERE TID=?", Math.Round(getBalance(Pair.Key) - Pair.Value, 2), Pair.Key)
            End If
            Released += Pair.Value
        Next
        __DataBaseCore.ExecQuery("DELETE FROM TransPair WHERE ChgID=?", ChgID)
        Return Released
    End Function

    ''' <summary>
    ''' Removes the pairs that apply payment or credit PmtID to charges and gives each charge back
    ''' what was applied to it. Pairs with a refund of the payment stay. Returns the total released;
    ''' the caller moves the payment's own balance.
    ''' </summary>
    Public Function voidTPairByPmt(ByVal PmtID As Integer, ByVal AcctID As Integer) As Decimal
        Dim Released As Decimal = 0
        Dim Pairs As New List(Of KeyValuePair(Of Integer, Decimal))
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT ChgID, Amount FROM TransPair WHERE PmtID=?", PmtID)
            While dr.Read
                Pairs.Add(New KeyValuePair(Of Integer, Decimal)(CInt(dr.Item("ChgID")), CDec(dr.Item("Amount"))))
            End While
        End Using
        For Each Pair As KeyValuePair(Of Integer, Decimal) In Pairs
            If getTransType(Pair.Key) <> "R" Then
                __DataBaseCore.ExecQuery("UPDATE Trans SET Balance=? WHERE TID=?", Math.Round(getBalance(Pair.Key) + Pair.Value, 2), Pair.Key)
                __DataBaseCore.ExecQuery("DELETE FROM TransPair WHERE PmtID=? AND ChgID=?", PmtID, Pair.Key)
                Released += Pair.Value
            End If
        Next
        Return Released
    End Function

    ''' <summary>
    ''' Marks the transaction void; a void row no longer counts in any balance.
    ''' </summary>
    Public Sub voidTransByID(ByVal TID As Integer, ByVal AcctID As Integer)
        __DataBaseCore.ExecQuery("UPDATE Trans SET Status='V', Balance=0 WHERE TID=? AND AcctID=?", TID, AcctID)
    End Sub

    Public Sub UpdateTransDesc(ByVal TID As Integer, ByVal AcctID As Integer, ByVal TDesc As String)
        __DataBaseCore.ExecQuery("UPDATE Trans SET TDesc=? WHERE TID=? AND AcctID=?", Cut(TDesc, 25), TID, AcctID)
    End Sub

    Public Sub updateTransStatus(ByVal TID As Integer, ByVal AcctID As Integer, ByVal Status As String)
        __DataBaseCore.ExecQuery("UPDATE Trans SET Status=? WHERE TID=? AND AcctID=?", Cut(Status, 1), TID, AcctID)
    End Sub

    Public Sub updateTransPairStatus(ByVal ChgID As Integer, ByVal PmtID As Integer, ByVal Status As String)
        __DataBaseCore.ExecQuery("UPDATE TransPair SET Status=? WHERE ChgID=? AND PmtID=?", Cut(Status, 1), ChgID, PmtID)
    End Sub

    Public Sub updatePInvHdrStatus(ByVal InvoiceID As Integer, ByVal Status As String)
        __DataBaseCore.ExecQuery("UPDATE PInvHdr SET Status=? WHERE InvoiceID=? AND SchID=?", Cut(Status, 1), InvoiceID, oGlobal.SchID)
    End Sub

    Public Sub updatePInvLineStatus(ByVal InvoiceID As Integer, ByVal InvLineNo As Integer, ByVal Status As String)
        __DataBaseCore.ExecQuery("UPDATE PInvLines SET Status=? WHERE InvoiceID=? AND InvLineNo=? AND SchID=?", Cut(Status, 1), InvoiceID, InvLineNo, oGlobal.SchID)
    End Sub

#End Region

#Region "Reading"

    ''' <summary>
    ''' Open balance of the account's charges dated FDate to TDate; Kind "A" takes every kind.
    ''' </summary>
    Public Function getChgBal(ByVal AcctID As Integer, ByVal Kind As String, ByVal FDate As Date, ByVal TDate As Date) As Decimal
        Dim SQL As String = "SELECT SUM(Balance) AS ChgBal FROM Trans WHERE AcctID=? AND Type='C' AND Status<>'V' AND Balance>0 AND TDate>=? AND TDate<=?"
        Dim Values As New List(Of Object)(New Object() {AcctID, FDate, TDate})
        If Kind <> "A" Then
            SQL &= " AND Kind=?"
            Values.Add(Kind)
        End If
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR(SQL, Values.ToArray)
            If dr.Read AndAlso Not IsDBNull(dr.Item("ChgBal")) Then Return Math.Round(CDec(dr.Item("ChgBal")), 2)
        End Using
        Return 0
    End Function

    ''' <summary>
    ''' Every Trans column of the rows the WHERE/ORDER BY text selects; the caller closes it.
    ''' </summary>
    Public Function getTrans(ByVal Where As String) As OleDbDataReader
        Return __DataBaseCore.ExecQueryReturnDR("SELECT * FROM Trans " & Where)
    End Function

    ''' <summary>
    ''' Fills oTrans from the transaction; False leaves it untouched when there is none.
    ''' </summary>
    Public Function getTransFromID(ByVal TID As Integer, ByRef oTrans As Trans) As Boolean
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM Trans WHERE TID=?", TID)
            If dr.Read Then
                oTrans.SetFromDataReader(dr)
                Return True
            End If
        End Using
        Return False
    End Function

    ''' <summary>
    ''' The kind letter of the transaction (for a charge R, T, L, C, M or P).
    ''' </summary>
    Public Function getTransKind(ByVal TID As Integer) As String
        Return __DataBaseCore.ExecScalarStr("SELECT Kind FROM Trans WHERE TID=?", TID)
    End Function

    ''' <summary>
    ''' The account's active students with their fee; the caller closes the reader.
    ''' </summary>
    Public Function getStus(ByVal AcctID As Integer) As OleDbDataReader
        Return __DataBaseCore.ExecQueryReturnDR("SELECT StuID, FName, StudentFeeAmount, TuitionSel FROM Student WHERE AcctID=? AND Status=0 ORDER BY StuID", AcctID)
    End Function

    ''' <summary>
    ''' The student's classes with their tuition; the caller closes the reader.
    ''' </summary>
    Public Function getClRoster(ByVal StuID As Integer) As OleDbDataReader
        Return __DataBaseCore.ExecQueryReturnDR("SELECT ClID, Tuition, Length FROM ClRoster WHERE StuID=? ORDER BY CLRID", StuID)
    End Function

    ''' <summary>
    ''' The class's day, 1 Monday to 7 Sunday (0 when not set).
    ''' </summary>
    Public Function getClDayNo(ByVal ClID As Integer) As Integer
        Return CInt(Val(__DataBaseCore.ExecScalarStr("SELECT ClDayNo FROM Class WHERE ClID=?", ClID)))
    End Function

#End Region

#Region "Private"

    Private Function addTrans(ByVal SchID As Integer, ByVal AcctID As Integer, ByVal TDate As Date, ByVal TDesc As String, ByVal GLNo As String, ByVal ChkNo As String, ByVal Amount As Decimal, ByVal Balance As Decimal, ByVal STax1 As Decimal, ByVal STax2 As Decimal, ByVal TType As String, ByVal Kind As String, ByVal CCard As String, ByVal CCDate As String, ByVal CCAuth As String, ByVal CCRecNo As Integer, ByVal POSTrans As Boolean, ByVal POSInv As Integer, ByVal EVOTransID As String) As Integer
        Dim TID As Integer = __DataBaseCore.ExecScalarI("SELECT MAX(TID) FROM Trans") + 1
        If String.IsNullOrEmpty(EVOTransID) Then EVOTransID = "."
        __DataBaseCore.ExecQuery("INSERT INTO Trans (SchID, TID, AcctID, TDate, TDesc, GLNo, ChkNo, Amount, Balance, STax1, STax2, Status, Type, Kind, CCard, CCDate, CCAuth, CCRecNo, POSTrans, POSInv, Closed, EVOTransID) " & _
            "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, 'N', ?, ?, ?, ?, ?, ?, ?, ?, False, ?)", _
            SchID, TID, AcctID, TDate, Cut(TDesc, 25), Cut(GLNo, 4), Cut(ChkNo, 12), Math.Round(Amount, 2), Math.Round(Balance, 2), _
            Math.Round(STax1, 2), Math.Round(STax2, 2), TType, Cut(Kind, 1), Cut(CCard, 20), Cut(CCDate, 4), Cut(CCAuth, 6), _
            CCRecNo, POSTrans, POSInv, Cut(EVOTransID, 50))
        Return TID
    End Function

    Private Function getBalance(ByVal TID As Integer) As Decimal
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT Balance FROM Trans WHERE TID=?", TID)
            If dr.Read AndAlso Not IsDBNull(dr.Item("Balance")) Then Return CDec(dr.Item("Balance"))
        End Using
        Return 0
    End Function

    Private Function getTransType(ByVal TID As Integer) As String
        Return __DataBaseCore.ExecScalarStr("SELECT Type FROM Trans WHERE TID=?", TID)
    End Function

    ''' <summary>
    ''' The text cut to the column's width; Nothing gives "".
    ''' </summary>
    Private Shared Function Cut(ByVal Value As String, ByVal Width As Integer) As String
        If Value Is Nothing Then Return ""
        Return Left(Value, Width)
    End Function

#End Region

End Class
