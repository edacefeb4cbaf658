' Reads and writes the point-of-sale configuration and invoice rows, and defines plain record
' classes that copy one data-reader row into typed fields. _posManager builds each SQL statement
' as text and runs it through __DataBaseCore, which returns nothing, a scalar or a reader. Invoice
' numbers come from getInvoiceNo: addPInvHdr stores the number in the header object before
' inserting, and lines are then added under that number with addPInvLine. The update and delete
' methods for invoices take the school from oGlobal.SchID rather than from a parameter. The
' recital classes only hold values and are not used by _posManager.
Option Explicit On

''' <summary>
''' Data access for the shop's point-of-sale tables. Every statement is built by joining values into
''' SQL text. Text fields have each single quote doubled so the literal stays closed, e.g. O'Neil
''' becomes 'O''Neil'. Numbers and Booleans go in unquoted; amounts are written in the invariant
''' form, with a point as decimal separator whatever the machine's culture.
''' </summary>
Public Class _posManager
    ''' <summary>
    ''' Saves a PConfig row, running an UPDATE when [Update] is True and an INSERT otherwise. In
    ''' both branches the school comes from PConfig.SchID. Booleans are joined into the SQL as the
    ''' text True or False, and Integers as their digits.
    ''' </summary>
    Public Sub addPConfig(ByVal SchID As Integer, ByRef PConfig As PConfig, ByVal [Update] As Boolean)
        If [Update] = True Then
            ' The WHERE clause matches every PConfig row for that school, so each one is
            ' overwritten with the same values.
            __DataBaseCore.ExecQuery("UPDATE PConfig SET Rec40Col=" & PConfig.Rec40Col & ", RecHeader='" & PConfig.RecHeader.Replace("'", "''") & "', RecFooter='" & PConfig.RecFooter.Replace("'", "''") & "', PayType=" & PConfig.PayType & ", ApplyChange=" & PConfig.ApplyChange & ", DiscType=" & PConfig.DiscType & ", DiscAmt=" & PConfig.DiscAmt.ToString(System.Globalization.CultureInfo.InvariantCulture) & " WHERE SchID=" & PConfig.SchID)
        Else
            __DataBaseCore.ExecQuery("INSERT INTO PConfig (SchID, Rec40Col, RecHeader, RecFooter, PayType, ApplyChange, DiscType, DiscAmt) " & " VALUES( " & PConfig.SchID & ", " & PConfig.Rec40Col & ", '" & PConfig.RecHeader.Replace("'", "''") & "', '" & PConfig.RecFooter.Replace("'", "''") & "', " & PConfig.PayType & ", " & PConfig.ApplyChange & ", " & PConfig.DiscType & ", " & PConfig.DiscAmt.ToString(System.Globalization.CultureInfo.InvariantCulture) & " )")
        End If
    End Sub

    ''' <summary>
    ''' Returns the highest InvoiceID stored for the school plus one, padded to six digits. For
    ''' example, a current maximum of 41 gives 42, formatted as "000042".
    ''' </summary>
    Public Function getInvoiceNo(ByVal SchID As Integer) As String
        Dim iDevId As String
        ' The +1 is applied to the scalar before Format runs, so the padding only affects the
        ' returned text and not the arithmetic.
        iDevId = Format(__DataBaseCore.ExecScalarI("SELECT MAX(InvoiceID) FROM PInvHdr WHERE SchID=" & SchID) + 1, "000000")
        Return iDevId
    End Function

    ''' <summary>
    ''' Gives the header the next invoice number, inserts it, and returns that number so the caller
    ''' can attach lines under it.
    ''' </summary>
    Public Function addPInvHdr(ByVal SchID As Integer, ByRef PInvHdr As PInvHdr) As Integer
        ' getInvoiceNo returns text such as "000042", and it is converted to the Integer 42 when
        ' stored. As a result the leading zeros never reach the SQL or the return value.
        PInvHdr.InvoiceID = getInvoiceNo(SchID)
        ' InvoiceID, AcctID, ChgID and PmtID go in unquoted, while InvDate and Status are placed
        ' inside quotes. Status is a single Char, so it is not run through the quote-doubling
        ' step.
        __DataBaseCore.ExecQuery("INSERT INTO PInvHdr (SchID, InvoiceID, AcctID, InvDate, ChgID, PmtID, PmtTotal, InvTotal, ST1, ST2, Discount, Change, Status) " & " VALUES( " & PInvHdr.SchID & ", " & PInvHdr.InvoiceID & ", " & PInvHdr.AcctID & ", '" & PInvHdr.InvDate & "', " & PInvHdr.ChgID & ", " & PInvHdr.PmtID & ", " & PInvHdr.PmtTotal.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & PInvHdr.InvTotal.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & PInvHdr.ST1.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & PInvHdr.ST2.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & PInvHdr.Discount.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & PInvHdr.Change.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", '" & PInvHdr.Status & "' )")
        Return PInvHdr.InvoiceID
    End Function

    ''' <summary>
    ''' Inserts one invoice line as given, and the caller supplies InvLineNo. The return value is
    ''' the line's InvoiceID, not an ID for the new row.
    ''' </summary>
    Public Function addPInvLine(ByVal SchID As Integer, ByRef oPInvLine As PInvLine) As Integer
        ' Qty and Tax are Integers and go in unquoted. ProdCode, Description and Department are
        ' text, so each has its quotes doubled.
        __DataBaseCore.ExecQuery("INSERT INTO PInvLines (SchID, InvoiceID, AcctID, InvLineNo, InvID, ProdCode, Description, Qty, Price, Amount, Cost, Tax, Department, ST1, ST2, Status) " & " VALUES( " & oPInvLine.SchID & ", " & oPInvLine.InvoiceID & ", " & oPInvLine.AcctID & ", " & oPInvLine.InvLineNo & ", " & oPInvLine.InvID & ", '" & oPInvLine.ProdCode.Replace("'", "''") & "', '" & oPInvLine.Description.Replace("'", "''") & "', " & oPInvLine.Qty & ", " & oPInvLine.Price.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & oPInvLine.Amount.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & oPInvLine.Cost.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & oPInvLine.Tax & ", '" & oPInvLine.Department.Replace("'", "''") & "', " & oPInvLine.ST1.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & oPInvLine.ST2.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", '" & oPInvLine.Status & "' )")
        Return oPInvLine.InvoiceID
    End Function

    ''' <summary>
    ''' Fills the passed PConfig from the first row for the school. When no row exists the object is
    ''' left exactly as it was passed in.
    ''' </summary>
    Public Sub getPConfig(ByVal SchID As Integer, ByRef PConfig As PConfig)
        Dim rsData As OleDb.OleDbDataReader
        rsData = __DataBaseCore.ExecQueryReturnDR("Select * from PConfig where SchID=" & SchID)
        If rsData.Read Then
            ' Any extra rows are ignored, because Read is called only once.
            PConfig.SetFromDataReader(rsData)
        End If
        ' The reader is closed on both paths, so the connection is free for the next statement.
        rsData.Close()
    End Sub

    ''' <summary>
    ''' Links an invoice to a charge and a payment by ID. The row is found by InvoiceID in the
    ''' current school.
    ''' </summary>
    Public Sub updatePInvHdr(ByVal InvoiceID As Integer, ByVal ChgID As Integer, ByVal PmtID As Integer)
        ' Only the link columns change, and the totals and status on the header are left as they
        ' were.
        __DataBaseCore.ExecQuery("UPDATE PInvHdr SET ChgID=" & ChgID & ", PmtID=" & PmtID & " WHERE InvoiceID=" & InvoiceID & " AND SchID=" & oGlobal.SchID)
    End Sub

    ''' <summary>
    ''' Stores the amount paid and the change exactly as supplied. Nothing here works them out from
    ''' the invoice total.
    ''' </summary>
    Public Sub updatePInvPmtAmt(ByVal InvoiceID As Integer, ByVal PaymentAmt As Decimal, ByVal ChangeAmt As Decimal)
        __DataBaseCore.ExecQuery("UPDATE PInvHdr SET PmtTotal=" & PaymentAmt.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", Change=" & ChangeAmt.ToString(System.Globalization.CultureInfo.InvariantCulture) & " WHERE InvoiceID=" & InvoiceID & " AND SchID=" & oGlobal.SchID)
    End Sub

    ''' <summary>
    ''' Sets the same one-character status on the header and then on its lines, as two separate
    ''' statements.
    ''' </summary>
    Public Sub updatePOSInvoiceStatus(ByVal InvoiceID As Integer, ByVal NStatus As Char)
        __DataBaseCore.ExecQuery("UPDATE PInvHdr SET Status='" & NStatus & "' WHERE InvoiceID=" & InvoiceID & " AND SchID=" & oGlobal.SchID)
        ' Lines are matched by InvoiceID in the current school, so every line of that invoice gets
        ' the new status.
        __DataBaseCore.ExecQuery("UPDATE PInvLines SET Status='" & NStatus & "' WHERE InvoiceID=" & InvoiceID & " AND SchID=" & oGlobal.SchID)
    End Sub

    ''' <summary>
    ''' Writes the link in the other direction, from the Trans row back to the invoice. The row is
    ''' matched by TID alone, with no school filter.
    ''' </summary>
    Public Sub updatePOSPmt(ByVal PmtID As Integer, ByVal InvoiceID As Integer)
        __DataBaseCore.ExecQuery("UPDATE Trans SET POSInv=" & InvoiceID & " WHERE TID=" & PmtID)
    End Sub

    ''' <summary>
    ''' Removes an invoice and all its lines, matched by InvoiceID in the current school.
    ''' </summary>
    Public Sub deleteInvoice(ByVal iInvId As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM PInvLines WHERE InvoiceID=" & iInvId & " AND SchID=" & oGlobal.SchID)
        __DataBaseCore.ExecQuery("DELETE FROM PInvHdr WHERE InvoiceID=" & iInvId & " AND SchID=" & oGlobal.SchID)
    End Sub
End Class

''' <summary>
''' Holds one school's point-of-sale settings. Each field maps one-to-one to a PConfig column of the
''' same name.
''' </summary>
Public Class PConfig
    Private m_SchId As Integer
    Private m_Rec40Col As Boolean
    Private m_RecHeader As String
    Private m_RecFooter As String
    Private m_PayType As Integer
    Private m_ApplyChange As Integer
    ''' <summary>
    ''' Boolean, so it takes only two values, unlike PayType and ApplyChange, which are Integers.
    ''' </summary>
    Private m_DiscType As Boolean
    Private m_DiscAmt As Single

    ''' <summary>
    ''' Copies each column by name into its field, using Visual Basic's implicit conversion. A
    ''' missing column, or a DBNull in any of them, throws instead of leaving a default.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As OleDb.OleDbDataReader)
        m_SchId = dr("SchID")
        m_Rec40Col = dr("Rec40Col")
        m_RecHeader = dr("RecHeader")
        m_RecFooter = dr("RecFooter")
        m_PayType = dr("PayType")
        m_ApplyChange = dr("ApplyChange")
        m_DiscType = dr("DiscType")
        ' The column value is narrowed to Single here, so fractions may not come back exactly as
        ' they were stored.
        m_DiscAmt = dr("DiscAmt")
    End Sub
    Public Property SchID() As Integer
        Get
            Return m_SchId
        End Get
        Set(ByVal Value As Integer)
            m_SchId = Value
        End Set
    End Property
    Public Property Rec40Col() As Boolean
        Get
            Return m_Rec40Col
        End Get
        Set(ByVal Value As Boolean)
            m_Rec40Col = Value
        End Set
    End Property
    Public Property RecHeader() As String
        Get
            Return m_RecHeader
        End Get
        Set(ByVal Value As String)
            m_RecHeader = Value
        End Set
    End Property
    Public Property RecFooter() As String
        Get
            Return m_RecFooter
        End Get
        Set(ByVal Value As String)
            m_RecFooter = Value
        End Set
    End Property
    Public Property PayType() As Integer
        Get
            Return m_PayType
        End Get
        Set(ByVal Value As Integer)
            m_PayType = Value
        End Set
    End Property
    Public Property ApplyChange() As Integer
        Get
            Return m_ApplyChange
        End Get
        Set(ByVal Value As Integer)
            m_ApplyChange = Value
        End Set
    End Property
    Public Property DiscType() As Boolean
        Get
            Return m_DiscType
        End Get
        Set(ByVal Value As Boolean)
            m_DiscType = Value
        End Set
    End Property
    ''' <summary>
    ''' Single is the type used here, while the amounts on invoices are Decimal.
    ''' </summary>
    Public Property DiscAmt() As Single
        Get
            Return m_DiscAmt
        End Get
        Set(ByVal Value As Single)
            m_DiscAmt = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds one invoice header row. addPInvHdr writes its InvoiceID from getInvoiceNo before
''' inserting, so any InvoiceID the caller set is replaced.
''' </summary>
Public Class PInvHdr
    Private m_SchID As Integer
    Private m_InvoiceID As Integer
    Private m_InvDate As Date
    Private m_AcctID As Integer
    Private m_ChgID As Integer
    Private m_PmtID As Integer
    Private m_PmtTotal As Decimal
    Private m_InvTotal As Decimal
    Private m_ST1 As Decimal
    Private m_ST2 As Decimal
    Private m_Discount As Decimal
    Private m_Change As Decimal
    ''' <summary>
    ''' One character is shared with the invoice's lines by updatePOSInvoiceStatus.
    ''' </summary>
    Private m_Status As Char
    ''' <summary>
    ''' Copies a PInvHdr row into the fields by column name. As in PConfig, a DBNull in any column
    ''' throws.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As OleDb.OleDbDataReader)
        m_SchID = dr("SchID")
        m_InvoiceID = dr("InvoiceID")
        m_InvDate = dr("InvDate")
        m_AcctID = dr("AcctID")
        m_ChgID = dr("ChgID")
        m_PmtID = dr("PmtID")
        m_PmtTotal = dr("PmtTotal")
        m_InvTotal = dr("InvTotal")
        m_ST1 = dr("ST1")
        m_ST2 = dr("ST2")
        m_Discount = dr("Discount")
        m_Change = dr("Change")
        ' Converting a text column to Char keeps only its first character.
        m_Status = dr("Status")
    End Sub
    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal Value As Integer)
            m_SchID = Value
        End Set
    End Property
    Public Property InvoiceID() As Integer
        Get
            Return m_InvoiceID
        End Get
        Set(ByVal Value As Integer)
            m_InvoiceID = Value
        End Set
    End Property
    Public Property InvDate() As Date
        Get
            Return m_InvDate
        End Get
        Set(ByVal Value As Date)
            m_InvDate = Value
        End Set
    End Property
    Public Property AcctID() As Integer
        Get
            Return m_AcctID
        End Get
        Set(ByVal Value As Integer)
            m_AcctID = Value
        End Set
    End Property
    Public Property ChgID() As Integer
        Get
            Return m_ChgID
        End Get
        Set(ByVal Value As Integer)
            m_ChgID = Value
        End Set
    End Property
    Public Property PmtID() As Integer
        Get
            Return m_PmtID
        End Get
        Set(ByVal Value As Integer)
            m_PmtID = Value
        End Set
    End Property
    Public Property PmtTotal() As Decimal
        Get
            Return m_PmtTotal
        End Get
        Set(ByVal Value As Decimal)
            m_PmtTotal = Value
        End Set
    End Property
    Public Property InvTotal() As Decimal
        Get
            Return m_InvTotal
        End Get
        Set(ByVal Value As Decimal)
            m_InvTotal = Value
        End Set
    End Property
    Public Property ST1() As Decimal
        Get
            Return m_ST1
        End Get
        Set(ByVal Value As Decimal)
            m_ST1 = Value
        End Set
    End Property
    Public Property ST2() As Decimal
        Get
            Return m_ST2
        End Get
        Set(ByVal Value As Decimal)
            m_ST2 = Value
        End Set
    End Property
    Public Property Discount() As Decimal
        Get
            Return m_Discount
        End Get
        Set(ByVal Value As Decimal)
            m_Discount = Value
        End Set
    End Property
    Public Property Change() As Decimal
        Get
            Return m_Change
        End Get
        Set(ByVal Value As Decimal)
            m_Change = Value
        End Set
    End Property
    Public Property Status() As Char
        Get
            Return m_Status
        End Get
        Set(ByVal Value As Char)
            m_Status = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds one invoice line, and the line's SchID plus InvoiceID point to its header row.
''' </summary>
Public Class PInvLine
    Private m_SchID As Integer
    Private m_InvoiceID As Integer
    Private m_AcctID As Integer
    ''' <summary>
    ''' Stored as an Integer, although the property exposes it as a String.
    ''' </summary>
    Private m_InvLineNo As Integer
    Private m_InvID As Integer
    Private m_ProdCode As String
    Private m_Description As String
    Private m_Qty As Integer
    Private m_Price As Decimal
    Private m_Amount As Decimal
    Private m_Cost As Decimal
    Private m_Tax As Integer
    Private m_Department As String
    Private m_ST1 As Decimal
    Private m_ST2 As Decimal
    Private m_Status As Char

    ''' <summary>
    ''' Copies a PInvLines row by column name. Null columns throw the same way as in the header
    ''' class.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As OleDb.OleDbDataReader)
        m_SchID = dr("SchID")
        m_InvoiceID = dr("InvoiceID")
        m_AcctID = dr("AcctID")
        m_InvLineNo = dr("InvLineNo")
        m_InvID = dr("InvID")
        m_ProdCode = dr("ProdCode")
        m_Description = dr("Description")
        m_Qty = dr("Qty")
        m_Price = dr("Price")
        m_Amount = dr("Amount")
        m_Cost = dr("Cost")
        m_Tax = dr("Tax")
        m_Department = dr("Department")
        m_ST1 = dr("ST1")
        m_ST2 = dr("ST2")
        m_Status = dr("Status")
    End Sub

    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal Value As Integer)
            m_SchID = Value
        End Set
    End Property
    Public Property InvoiceID() As Integer
        Get
            Return m_InvoiceID
        End Get
        Set(ByVal Value As Integer)
            m_InvoiceID = Value
        End Set
    End Property
    Public Property AcctID() As Integer
        Get
            Return m_AcctID
        End Get
        Set(ByVal Value As Integer)
            m_AcctID = Value
        End Set
    End Property
    ''' <summary>
    ''' The getter turns the Integer into text, and the setter parses the text back. Text that is
    ''' not a whole number, such as "2a", throws on assignment.
    ''' </summary>
    Public Property InvLineNo() As String
        Get
            Return m_InvLineNo
        End Get
        Set(ByVal Value As String)
            m_InvLineNo = Value
        End Set
    End Property
    Public Property InvID() As Integer
        Get
            Return m_InvID
        End Get
        Set(ByVal Value As Integer)
            m_InvID = Value
        End Set
    End Property
    Public Property ProdCode() As String
        Get
            Return m_ProdCode
        End Get
        Set(ByVal Value As String)
            m_ProdCode = Value
        End Set
    End Property
    Public Property Description() As String
        Get
            Return m_Description
        End Get
        Set(ByVal Value As String)
            m_Description = Value
        End Set
    End Property
    Public Property Qty() As Integer
        Get
            Return m_Qty
        End Get
        Set(ByVal Value As Integer)
            m_Qty = Value
        End Set
    End Property
    Public Property Price() As Decimal
        Get
            Return m_Price
        End Get
        Set(ByVal Value As Decimal)
            m_Price = Value
        End Set
    End Property
    Public Property Amount() As Decimal
        Get
            Return m_Amount
        End Get
        Set(ByVal Value As Decimal)
            m_Amount = Value
        End Set
    End Property
    Public Property Cost() As Decimal
        Get
            Return m_Cost
        End Get
        Set(ByVal Value As Decimal)
            m_Cost = Value
        End Set
    End Property
    Public Property Tax() As Integer
        Get
            Return m_Tax
        End Get
        Set(ByVal Value As Integer)
            m_Tax = Value
        End Set
    End Property
    Public Property Department() As String
        Get
            Return m_Department
        End Get
        Set(ByVal Value As String)
            m_Department = Value
        End Set
    End Property
    Public Property ST1() As Decimal
        Get
            Return m_ST1
        End Get
        Set(ByVal Value As Decimal)
            m_ST1 = Value
        End Set
    End Property
    Public Property ST2() As Decimal
        Get
            Return m_ST2
        End Get
        Set(ByVal Value As Decimal)
            m_ST2 = Value
        End Set
    End Property
    Public Property Status() As Char
        Get
            Return m_Status
        End Get
        Set(ByVal Value As Char)
            m_Status = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds one recital header row: its school, ID, name, and the two dates.
''' </summary>
Public Class RecHdr
    Private m_SchID As Integer
    Private m_RecitalID As Integer
    Private m_RecitalName As String
    Private m_RecitalDate As Date
    Private m_RehearsalDate As Date

    ''' <summary>
    ''' Reads the school from a column named SchId, while the header and line classes read SchID.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As OleDb.OleDbDataReader)
        m_SchID = dr("SchId")
        m_RecitalID = dr("RecitalID")
        m_RecitalName = dr("RecitalName")
        m_RecitalDate = dr("RecitalDate")
        m_RehearsalDate = dr("RehearsalDate")
    End Sub
    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal Value As Integer)
            m_SchID = Value
        End Set
    End Property
    Public Property RecitalID() As Integer
        Get
            Return m_RecitalID
        End Get
        Set(ByVal Value As Integer)
            m_RecitalID = Value
        End Set
    End Property
    Public Property RecitalName() As String
        Get
            Return m_RecitalName
        End Get
        Set(ByVal Value As String)
            m_RecitalName = Value
        End Set
    End Property
    Public Property RecitalDate() As Date
        Get
            Return m_RecitalDate
        End Get
        Set(ByVal Value As Date)
            m_RecitalDate = Value
        End Set
    End Property
    Public Property RehearsalDate() As Date
        Get
            Return m_RehearsalDate
        End Get
        Set(ByVal Value As Date)
            m_RehearsalDate = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds one line of a recital running order, keyed by school, RecitalID and LineNo. It refers to a
''' ClID and a song by number.
''' </summary>
Public Class RecLine
    Private m_SchID As Integer
    Private m_RecitalID As Integer
    Private m_LineNo As Integer
    Private m_ClID As Integer
    Private m_SongLen As String
    Private m_SongNo As Integer
    Private m_SongTitle As String
    ''' <summary>
    ''' Typed as Date, so it holds a date and time.
    ''' </summary>
    Private m_Picture As Date
    Private m_Rehearsal As Date
    Private m_Lighting As String
    Private m_SetChange As String

    ''' <summary>
    ''' Fills every field except m_SongTitle. That one can be set only through the SongTitle
    ''' property and stays Nothing on a new object until it is assigned.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As OleDb.OleDbDataReader)
        m_SchID = dr("SchID")
        m_RecitalID = dr("RecitalID")
        m_LineNo = dr("LineNo")
        m_ClID = dr("ClID")
        m_SongLen = dr("SongLen")
        m_SongNo = dr("SongNo")
        m_Picture = dr("Picture")
        m_Rehearsal = dr("Rehearsal")
        m_Lighting = dr("Lighting")
        m_SetChange = dr("SetChange")
    End Sub
    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal Value As Integer)
            m_SchID = Value
        End Set
    End Property
    Public Property RecitalID() As Integer
        Get
            Return m_RecitalID
        End Get
        Set(ByVal Value As Integer)
            m_RecitalID = Value
        End Set
    End Property
    Public Property LineNo() As Integer
        Get
            Return m_LineNo
        End Get
        Set(ByVal Value As Integer)
            m_LineNo = Value
        End Set
    End Property
    Public Property ClID() As Integer
        Get
            Return m_ClID
        End Get
        Set(ByVal Value As Integer)
            m_ClID = Value
        End Set
    End Property
    Public Property SongLen() As String
        Get
            Return m_SongLen
        End Get
        Set(ByVal Value As String)
            m_SongLen = Value
        End Set
    End Property
    Public Property SongNo() As Integer
        Get
            Return m_SongNo
        End Get
        Set(ByVal Value As Integer)
            m_SongNo = Value
        End Set
    End Property

    ''' <summary>
    ''' Declares Set before Get, which does not change how the property behaves.
    ''' </summary>
    Public Property SongTitle() As String
        Set(ByVal value As String)
            m_SongTitle = value
        End Set
        Get
            Return m_SongTitle
        End Get
    End Property

    Public Property Picture() As Date
        Get
            Return m_Picture
        End Get
        Set(ByVal Value As Date)
            m_Picture = Value
        End Set
    End Property
    Public Property Rehearsal() As Date
        Get
            Return m_Rehearsal
        End Get
        Set(ByVal Value As Date)
            m_Rehearsal = Value
        End Set
    End Property
    Public Property Lighting() As String
        Get
            Return m_Lighting
        End Get
        Set(ByVal Value As String)
            m_Lighting = Value
        End Set
    End Property
    Public Property SetChange() As String
        Get
            Return m_SetChange
        End Get
        Set(ByVal Value As String)
            m_SetChange = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds one recital song row, including text fields for length, lighting and set change.
''' </summary>
Public Class RecSong
    Private m_SchID As Integer
    Private m_SongID As Integer
    Private m_SongTitle As String
    Private m_SongLen As String
    Private m_Lighting As String
    Private m_SetChange As String
    Private m_ClassSong As String
    Private m_OneClass As Boolean


    Public Sub SetFromDataReader(ByVal dr As OleDb.OleDbDataReader)
        m_SchID = dr("SchId")
        m_SongID = dr("SongID")
        m_SongTitle = dr("SongTitle")
        m_SongLen = dr("SongLen")
        m_Lighting = dr("Lighting")
        m_SetChange = dr("SetChange")
        m_ClassSong = dr("ClassSong")
        ' Converting to Boolean means the column must hold a value that can become True or False.
        ' Text other than "True"/"False" or a number throws.
        m_OneClass = dr("OneClass")
    End Sub
    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal Value As Integer)
            m_SchID = Value
        End Set
    End Property
    Public Property SongID() As Integer
        Get
            Return m_SongID
        End Get
        Set(ByVal Value As Integer)
            m_SongID = Value
        End Set
    End Property
    Public Property SongTitle() As String
        Get
            Return m_SongTitle
        End Get
        Set(ByVal Value As String)
            m_SongTitle = Value
        End Set
    End Property
    Public Property SongLen() As String
        Get
            Return m_SongLen
        End Get
        Set(ByVal Value As String)
            m_SongLen = Value
        End Set
    End Property
    Public Property Lighting() As String
        Get
            Return m_Lighting
        End Get
        Set(ByVal Value As String)
            m_Lighting = Value
        End Set
    End Property
    Public Property SetChange() As String
        Get
            Return m_SetChange
        End Get
        Set(ByVal Value As String)
            m_SetChange = Value
        End Set
    End Property
    Public Property ClassSong() As String
        Get
            Return m_ClassSong
        End Get
        Set(ByVal Value As String)
            m_ClassSong = Value
        End Set
    End Property
    Public Property OneClass() As Boolean
        Get
            Return m_OneClass
        End Get
        Set(ByVal Value As Boolean)
            m_OneClass = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds a pairing of a song with a StuID and an AcctID in one school, read as four whole numbers.
''' </summary>
Public Class RecStudent
    Private m_SchID As Integer
    Private m_SongID As Integer
    Private m_StuID As Integer
    Private m_AcctID As Integer

    Public Sub SetFromDataReader(ByVal dr As OleDb.OleDbDataReader)
        m_SchID = dr("SchId")
        m_SongID = dr("SongID")
        m_StuID = dr("StuID")
        m_AcctID = dr("AcctID")
    End Sub
#Region "Properties"
    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal Value As Integer)
            m_SchID = Value
        End Set
    End Property
    Public Property SongID() As Integer
        Get
            Return m_SongID
        End Get
        Set(ByVal Value As Integer)
            m_SongID = Value
        End Set
    End Property
    Public Property StuID() As Integer
        Get
            Return m_StuID
        End Get
        Set(ByVal Value As Integer)
            m_StuID = Value
        End Set
    End Property
    Public Property AcctID() As Integer
        Get
            Return m_AcctID
        End Get
        Set(ByVal Value As Integer)
            m_AcctID = Value
        End Set
    End Property
#End Region
End Class

''' <summary>
''' Holds a pairing of a song with a ClID in one school, in the same shape as RecStudent but without
''' the account.
''' </summary>
Public Class RecClass
    Private m_SchID As Integer
    Private m_SongID As Integer
    Private m_ClID As Integer

    ''' <summary>
    ''' Reads three columns by name, and a DBNull in any of them throws during conversion.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As OleDb.OleDbDataReader)
        m_SchID = dr("SchId")
        m_SongID = dr("SongID")
        m_ClID = dr("ClID")
    End Sub
    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal Value As Integer)
            m_SchID = Value
        End Set
    End Property
    Public Property SongID() As Integer
        Get
            Return m_SongID
        End Get
        Set(ByVal Value As Integer)
            m_SongID = Value
        End Set
    End Property
    Public Property ClID() As Integer
        Get
            Return m_ClID
        End Get
        Set(ByVal Value As Integer)
            m_ClID = Value
        End Set
    End Property
End Class
