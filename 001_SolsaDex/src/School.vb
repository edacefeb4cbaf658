Imports System.Data.OleDb
Imports Microsoft.VisualBasic
''' <summary>
''' Holds one row of school settings in typed fields. This class does not read from or write to
''' the database by itself: SetFromDataReader copies a row in, and the property setters change
''' only this in-memory copy. Until SetFromDataReader runs, strings are Nothing, numbers are 0,
''' Booleans are False and dates are Date.MinValue.
''' </summary>
Public Class School
    ' School Params
    Private m_SchID As Integer
    ''' <summary>
    ''' As a Single, a version such as 6.1 is held as the nearest binary value. It equals
    ''' another Single made the same way, but not the Double literal 6.1, because the Single
    ''' widens to 6.0999999046...
    ''' </summary>
    Private m_DBVersion As Single
    ''' <summary>
    ''' Each String field keeps exactly what the reader returned for its column, with no trimming or
    ''' case change, and stays Nothing until SetFromDataReader runs.
    ''' </summary>
    Private m_SRegNo As String
    Private m_SName As String
    Private m_SessionName As String
    Private m_SAddress As String
    Private m_SAddress2 As String
    Private m_SCity As String
    Private m_SState As String
    Private m_SZip As String
    Private m_SCountry As String
    Private m_SPhone As String
    Private m_SFax As String
    Private m_SContact As String
    Private m_STaxID As String
    Private m_SWebSite As String
    Private m_SEMail As String
    Private m_EMailSrvr As String
    Private m_EMailAcct As String
    Private m_EMailPwrd As String
    ''' <summary>
    ''' If EMailAuth is a Yes/No column, Visual Basic converts True to -1 and False to 0 here, so
    ''' callers testing this value should compare against zero rather than against 1.
    ''' </summary>
    Private m_EMailNotify As Integer
    ''' <summary>
    ''' The port is held as a plain Integer and is not range-checked, so 0, a negative number or a
    ''' value above 65535 loads and is returned unchanged.
    ''' </summary>
    Private m_EMailPort As Integer
    Private m_EMailSize As Integer
    Private m_EMailSig As String
    Private m_EMailCon As String
    Private m_EMailRec As String
    Private m_EMailReg As String
    Private m_EMailStm As String
    Private m_EMailChr As String

    Private m_DefaultCity As String
    Private m_DefaultState As String
    Private m_DefaultZip As String
    Private m_DefaultAreaCode As String
    Private m_PhoneMask As String
    ''' <summary>
    ''' If the DiscType column holds text, the implicit conversion accepts "True", "False" or
    ''' numeric text, and any other text throws InvalidCastException during the load.
    ''' </summary>
    Private m_DiscType As Boolean
    ''' <summary>
    ''' The money amounts and rates kept as Single hold about seven significant digits. A
    ''' Currency or Decimal column value is rounded to that precision on load. CCMaxAmt and
    ''' Drawer are Decimal and keep the stored amount exactly.
    ''' </summary>
    Private m_DiscAmount As Single
    ''' <summary>
    ''' DiscRound is a Single like DiscAmount, so it carries the same seven-digit limit; a stored
    ''' 0.05 is held as the nearest Single, about 0.0500000007.
    ''' </summary>
    Private m_DiscRound As Single

    ''' <summary>
    ''' Like DiscType, this flag comes from a column converted to Boolean, so any nonzero number
    ''' loads as True.
    ''' </summary>
    Private m_LateChgType As Boolean
    Private m_LateChgAmt As Single

    Private m_ClassTuition As Single
    ''' <summary>
    ''' The class only holds this limit; nothing here compares an enrollment count against it, and 0
    ''' or a negative value is kept as loaded.
    ''' </summary>
    Private m_ClassSizeMax As Integer
    Private m_ClassLength As Integer
    Private m_ClassConflictChk As Boolean
    Private m_ClassSortOrder As Integer
    ''' <summary>
    ''' Before a load this Date holds Date.MinValue, the same value a caller would see if it reads
    ''' the property before SetFromDataReader.
    ''' </summary>
    Private m_StudentGradeUpdate As Date

    ''' <summary>
    ''' The three password strings are stored as the reader returns them; this class neither
    ''' transforms nor compares them.
    ''' </summary>
    Private m_SPassword As String
    Private m_OPassword As String
    Private m_CPassword As String

    ''' <summary>
    ''' AcctProg is an Integer code, so a fractional value in its column is rounded on load by the
    ''' same half-to-even rule used for the other Integer fields.
    ''' </summary>
    Private m_AcctProg As Integer
    Private m_BankAcct As String
    Private m_CustDepAcct As String
    Private m_RefundAcct As String
    Private m_ARAcct As String
    Private m_DiscountAcct As String
    Private m_ST1Acct As String
    Private m_ST1Desc As String
    ''' <summary>
    ''' Tax rates as Single keep about seven significant digits; a rate of 0.07 is held as about
    ''' 0.0700000003, which can shift a computed tax by a fraction of a cent.
    ''' </summary>
    Private m_ST1Rate As Single
    Private m_ST2Acct As String
    Private m_ST2Desc As String
    Private m_ST2Rate As Single

    ''' <summary>
    ''' BackupDate, YearUpdate and Closeout are all plain Date fields filled from their own columns,
    ''' with no check that one comes before another.
    ''' </summary>
    Private m_BackupDate As Date
    Private m_BackupPath As String
    Private m_StatementNote As String
    Private m_PaymentTerms As String
    Private m_ConfirmNote As String
    Private m_RegistrationNote As String
    Private m_ReceiptNote As String
    Private m_CouponNote As String
    Private m_TaxCreditNote As String
    Private m_CostumeNote As String
    Private m_RConfirmNote As String

    Private m_TuitionSelect As Integer
    Private m_BalFwd As Boolean
    Private m_HideAcct As Boolean

    ''' <summary>
    ''' BackColor is an Integer, so a stored number above 2,147,483,647 throws OverflowException at
    ''' its load line, leaving the fields after it unloaded.
    ''' </summary>
    Private m_BackColor As Integer

    ''' <summary>
    ''' The six RegStu values are separate fields, each filled from its own column, not an array;
    ''' code that loops over them has to name each one.
    ''' </summary>
    Private m_RegStu01 As Single
    Private m_RegStu02 As Single
    Private m_RegStu03 As Single
    Private m_RegStu04 As Single
    Private m_RegStu05 As Single
    Private m_RegStu06 As Single

    Private m_ShipName As String
    Private m_ShipAddr As String
    Private m_ShipAddr2 As String
    Private m_ShipCity As String
    Private m_ShipState As String
    Private m_ShipZip As String
    Private m_ShipPhone As String

    Private m_CCProcessor As String
    Private m_CCUserName As String
    Private m_CCPassword As String
    ''' <summary>
    ''' The merchant number uses the same Integer range on load and in its setter, so the stored
    ''' column value and any value set later share that limit.
    ''' </summary>
    Private m_CCMerchantNo As Integer
    Private m_CCBatchNo As Integer
    Private m_CCMaxAmt As Decimal

    Private m_StmtFmt As Integer
    Private m_StmtType As Integer
    Private m_StmtSNames As Boolean
    Private m_StmtTitle As String
    Private m_YearUpdate As Date
    Private m_Closeout As Date
    ''' <summary>
    ''' Drawer is Decimal, so an amount such as 150.25 is kept exactly rather than rounded to the
    ''' nearest Single.
    ''' </summary>
    Private m_Drawer As Decimal

    ''' <summary>
    ''' Precondition: dr is on a row, which means Read returned True, and that row has every
    ''' column named below. A missing column name throws IndexOutOfRangeException. A DBNull in
    ''' any column throws InvalidCastException, because DBNull does not convert to String,
    ''' Integer, Single, Decimal, Boolean or Date.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As OleDbDataReader)
        ' Each line relies on Visual Basic's implicit conversion from Object to the field
        ' type. A fractional number going into an Integer field is rounded to the nearest
        ' whole number, with halves going to even, so 2.5 becomes 2 and 3.5 becomes 4. If any
        ' line throws, the fields above it already hold the new row and the fields below it
        ' keep their old values, so the object is left mixed.
        m_SchID = dr.Item("SchID")
        ' Columns are looked up by name, so the order of these lines need not match the query.
        ' That holds unless the reader was opened with CommandBehavior.SequentialAccess, which
        ' requires reading columns in increasing ordinal order.
        m_DBVersion = dr.Item("DBVersion")
        ' The assignment from Object to a typed field compiles only because implicit narrowing is
        ' allowed in this file; a numeric column read into a String field converts to its text, so
        ' 5 becomes "5".
        m_SRegNo = dr.Item("SRegNo")
        ' SessionName is read before SName, unlike the field order; since lookup is by name, this
        ' order has no effect on which value lands where.
        m_SessionName = dr.Item("SessionName")
        m_SName = dr.Item("SName")
        m_SAddress = dr.Item("SAddress")
        m_SAddress2 = dr.Item("SAddress2")
        m_SCity = dr.Item("SCity")
        m_SState = dr.Item("SState")
        m_SZip = dr.Item("SZip")
        m_SPhone = dr.Item("SPhone")
        m_SFax = dr.Item("SFax")
        m_SContact = dr.Item("SContact")
        m_STaxID = dr.Item("STaxID")
        m_SWebSite = dr.Item("SWebSite")
        m_SEMail = dr.Item("SEMail")
        m_EMailSrvr = dr.Item("EMailSrvr")
        m_EMailAcct = dr.Item("EMailAcct")
        m_EMailPwrd = dr.Item("EMailPwrd")
        ' EMailNotify is filled from the EMailAuth column, not from a column named
        ' EMailNotify. Renaming either side must keep that pairing, or the load throws on the
        ' missing name.
        m_EMailNotify = dr.Item("EMailAuth")
        ' Unlike EMailNotify, EMailPort and EMailSize are each read from a column of the same
        ' name.
        m_EMailPort = dr.Item("EMailPort")
        m_EMailSize = dr.Item("EMailSize")
        m_EMailSig = dr.Item("EMailSig")
        m_EMailCon = dr.Item("EMailCon")
        m_EMailRec = dr.Item("EMailRec")
        m_EMailReg = dr.Item("EMailReg")
        m_EMailStm = dr.Item("EMailStm")
        m_EMailChr = dr.Item("EMailChr")
        m_DefaultCity = dr.Item("DefaultCity")
        m_DefaultState = dr.Item("DefaultState")
        m_DefaultZip = dr.Item("DefaultZip")
        m_DefaultAreaCode = dr.Item("DefaultAreaCode")
        m_PhoneMask = dr.Item("PhoneMask")
        ' From a numeric column, zero converts to False and any other value converts to True.
        m_DiscType = dr.Item("DiscType")
        ' A Double column value such as 12.345678901 is narrowed to a Single here and becomes
        ' about 12.34568, since the Single keeps about seven significant digits.
        m_DiscAmount = dr.Item("DiscAmount")
        m_DiscRound = dr.Item("DiscRound")
        ' LateChgType follows the same Boolean conversion as DiscType, and LateChgAmt on the next
        ' line the same Single narrowing as DiscAmount.
        m_LateChgType = dr.Item("LateChgType")
        m_LateChgAmt = dr.Item("LateChgAmt")
        m_ClassTuition = dr.Item("ClassTuition")
        ' ClassSizeMax and ClassLength are Integers, so a stored 20.5 loads as 20 and a stored
        ' 21.5 as 22.
        m_ClassSizeMax = dr.Item("ClassSizeMax")
        m_ClassLength = dr.Item("ClassLength")
        m_ClassConflictChk = dr.Item("ClassConflictChk")
        m_ClassSortOrder = dr.Item("ClassSortOrder")
        ' Date columns must hold a value. A blank date stored as DBNull throws here; it does
        ' not become Date.MinValue.
        m_StudentGradeUpdate = dr.Item("StudentGradeUpdate")
        m_SPassword = dr.Item("SPassword")
        m_OPassword = dr.Item("OPassword")
        m_CPassword = dr.Item("CPassword")
        ' AcctProg is read here and its Integer value is then available through its property with
        ' no mapping to names or choices.
        m_AcctProg = dr.Item("AcctProg")
        m_BankAcct = dr.Item("BankAcct")
        m_CustDepAcct = dr.Item("CustDepAcct")
        m_RefundAcct = dr.Item("RefundAcct")
        m_ARAcct = dr.Item("ARAcct")
        m_DiscountAcct = dr.Item("DiscountAcct")
        m_ST1Acct = dr.Item("ST1Acct")
        m_ST1Desc = dr.Item("ST1Desc")
        ' ST1Rate and ST2Rate are narrowed from the column to Single on load, which sets their
        ' precision before any tax is computed from them.
        m_ST1Rate = dr.Item("ST1Rate")
        m_ST2Acct = dr.Item("ST2Acct")
        m_ST2Desc = dr.Item("ST2Desc")
        m_ST2Rate = dr.Item("ST2Rate")
        ' If BackupDate comes from a text column, the conversion to Date parses it using the
        ' current culture, so the same text can load differently on machines with different date
        ' settings.
        m_BackupDate = dr.Item("BackupDate")
        m_BackupPath = dr.Item("BackupPath")
        m_StatementNote = dr.Item("StatementNote")
        m_PaymentTerms = dr.Item("PaymentTerms")
        m_ConfirmNote = dr.Item("ConfirmNote")
        m_RegistrationNote = dr.Item("RegistrationNote")
        m_ReceiptNote = dr.Item("ReceiptNote")
        m_CouponNote = dr.Item("CouponNote")
        m_TaxCreditNote = dr.Item("TaxCreditNote")
        m_CostumeNote = dr.Item("CostumeNote")
        m_RConfirmNote = dr.Item("RConfirmNote")
        m_TuitionSelect = dr.Item("TuitionSelect")
        ' BalFwd and HideAcct, like the other Boolean fields, become True for any nonzero numeric
        ' column value.
        m_BalFwd = dr.Item("BalFwd")
        m_HideAcct = dr.Item("HideAcct")

        ' A BackColor value is copied as a number; this class does not turn it into a color
        ' object.
        m_BackColor = dr.Item("BackColor")
        ' The six RegStu columns must all exist; a row without RegStu04, for example, throws after
        ' RegStu01 through RegStu03 are already loaded.
        m_RegStu01 = dr.Item("RegStu01")
        m_RegStu02 = dr.Item("RegStu02")
        m_RegStu03 = dr.Item("RegStu03")
        m_RegStu04 = dr.Item("RegStu04")
        m_RegStu05 = dr.Item("RegStu05")
        m_RegStu06 = dr.Item("RegStu06")
        m_ShipName = dr.Item("ShipName")
        m_ShipAddr = dr.Item("ShipAddr")
        m_ShipAddr2 = dr.Item("ShipAddr2")
        m_ShipCity = dr.Item("ShipCity")
        m_ShipState = dr.Item("ShipState")
        m_ShipZip = dr.Item("ShipZip")
        m_ShipPhone = dr.Item("ShipPhone")
        ' The three CC text fields are copied as stored, with the same DBNull precondition as
        ' every other column.
        m_CCProcessor = dr.Item("CCProcessor")
        m_CCUserName = dr.Item("CCUserName")
        m_CCPassword = dr.Item("CCPassword")
        ' The merchant number must fit in an Integer, up to 2,147,483,647. A larger stored
        ' number throws OverflowException at this line and leaves the rest of the row
        ' unloaded.
        m_CCMerchantNo = dr.Item("CCMerchantNo")
        m_CCBatchNo = dr.Item("CCBatchNo")
        ' If CCMaxAmt comes from a Double column, the conversion to Decimal keeps about fifteen
        ' significant digits, not every binary digit of the Double.
        m_CCMaxAmt = dr.Item("CCMaxAmt")
        m_StmtFmt = dr.Item("StmtFmt")
        m_StmtType = dr.Item("StmtType")
        m_StmtSNames = dr.Item("StmtSNames")
        ' YearUpdate and Closeout must both hold a date in the row; a DBNull in either throws and
        ' leaves Drawer and StmtTitle with their old values.
        m_YearUpdate = dr.Item("YearUpdate")
        m_Closeout = dr.Item("Closeout")
        m_Drawer = dr.Item("Drawer")
        ' StmtTitle is the last column read, so reaching the end of this method means every field
        ' listed above now holds the new row.
        m_StmtTitle = dr.Item("StmtTitle")
    End Sub
    ''' <summary>
    ''' Every property below stores and returns its field without checks. Any value is accepted,
    ''' including Nothing, an empty string, zero or a negative number. A change made through a
    ''' setter is not written back to the database from this class.
    ''' </summary>
    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal value As Integer)
            m_SchID = value
        End Set
    End Property
    ''' <summary>
    ''' Because the setter takes a Single, a Double such as 6.1 passed in is narrowed to the nearest
    ''' Single when it arrives, the same value a load from the column would give.
    ''' </summary>
    Public Property DBVersion() As Single
        Get
            Return m_DBVersion
        End Get
        Set(ByVal value As Single)
            m_DBVersion = value
        End Set
    End Property
    ''' <summary>
    ''' This and the other String properties return the same string reference they were given;
    ''' assigning Nothing makes the getter return Nothing, not an empty string.
    ''' </summary>
    Public Property SRegNo() As String
        Get
            Return m_SRegNo
        End Get
        Set(ByVal value As String)
            m_SRegNo = value
        End Set
    End Property
    Public Property SessionName() As String
        Get
            Return m_SessionName
        End Get
        Set(ByVal value As String)
            m_SessionName = value
        End Set
    End Property
    Public Property SName() As String
        Get
            Return m_SName
        End Get
        Set(ByVal value As String)
            m_SName = value
        End Set
    End Property
    Public Property SAddress() As String
        Get
            Return m_SAddress
        End Get
        Set(ByVal value As String)
            m_SAddress = value
        End Set
    End Property
    Public Property SAddress2() As String
        Get
            Return m_SAddress2
        End Get
        Set(ByVal value As String)
            m_SAddress2 = value
        End Set
    End Property
    Public Property SCity() As String
        Get
            Return m_SCity
        End Get
        Set(ByVal value As String)
            m_SCity = value
        End Set
    End Property
    Public Property SState() As String
        Get
            Return m_SState
        End Get
        Set(ByVal value As String)
            m_SState = value
        End Set
    End Property
    Public Property SZip() As String
        Get
            Return m_SZip
        End Get
        Set(ByVal value As String)
            m_SZip = value
        End Set
    End Property
    Public Property SPhone() As String
        Get
            Return m_SPhone
        End Get
        Set(ByVal value As String)
            m_SPhone = value
        End Set
    End Property
    Public Property SFax() As String
        Get
            Return m_SFax
        End Get
        Set(ByVal value As String)
            m_SFax = value
        End Set
    End Property
    Public Property SContact() As String
        Get
            Return m_SContact
        End Get
        Set(ByVal value As String)
            m_SContact = value
        End Set
    End Property
    Public Property STaxID() As String
        Get
            Return m_STaxID
        End Get
        Set(ByVal value As String)
            m_STaxID = value
        End Set
    End Property
    Public Property SWebSite() As String
        Get
            Return m_SWebSite
        End Get
        Set(ByVal value As String)
            m_SWebSite = value
        End Set
    End Property
    Public Property SEMail() As String
        Get
            Return m_SEMail
        End Get
        Set(ByVal value As String)
            m_SEMail = value
        End Set
    End Property
    Public Property EMailSrvr() As String
        Get
            Return m_EMailSrvr
        End Get
        Set(ByVal value As String)
            m_EMailSrvr = value
        End Set
    End Property
    Public Property EMailAcct() As String
        Get
            Return m_EMailAcct
        End Get
        Set(ByVal value As String)
            m_EMailAcct = value
        End Set
    End Property
    Public Property EMailPwrd() As String
        Get
            Return m_EMailPwrd
        End Get
        Set(ByVal value As String)
            m_EMailPwrd = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the value read from the EMailAuth column.
    ''' </summary>
    Public Property EMailNotify() As Integer
        Get
            Return m_EMailNotify
        End Get
        Set(ByVal value As Integer)
            m_EMailNotify = value
        End Set
    End Property
    ''' <summary>
    ''' The setter accepts any Integer, so a port outside 0 to 65535 is stored and returned without
    ''' complaint.
    ''' </summary>
    Public Property EMailPort() As Integer
        Get
            Return m_EMailPort
        End Get
        Set(ByVal value As Integer)
            m_EMailPort = value
        End Set
    End Property
    Public Property EMailSize() As Integer
        Get
            Return m_EMailSize
        End Get
        Set(ByVal value As Integer)
            m_EMailSize = value
        End Set
    End Property
    Public Property EMailSig() As String
        Get
            Return m_EMailSig
        End Get
        Set(ByVal value As String)
            m_EMailSig = value
        End Set
    End Property
    Public Property EMailCon() As String
        Get
            Return m_EMailCon
        End Get
        Set(ByVal value As String)
            m_EMailCon = value
        End Set
    End Property
    Public Property EMailRec() As String
        Get
            Return m_EMailRec
        End Get
        Set(ByVal value As String)
            m_EMailRec = value
        End Set
    End Property
    Public Property EMailReg() As String
        Get
            Return m_EMailReg
        End Get
        Set(ByVal value As String)
            m_EMailReg = value
        End Set
    End Property
    Public Property EMailStm() As String
        Get
            Return m_EMailStm
        End Get
        Set(ByVal value As String)
            m_EMailStm = value
        End Set
    End Property
    Public Property EMailChr() As String
        Get
            Return m_EMailChr
        End Get
        Set(ByVal value As String)
            m_EMailChr = value
        End Set
    End Property
    Public Property DefaultCity() As String
        Get
            Return m_DefaultCity
        End Get
        Set(ByVal value As String)
            m_DefaultCity = value
        End Set
    End Property
    Public Property DefaultState() As String
        Get
            Return m_DefaultState
        End Get
        Set(ByVal value As String)
            m_DefaultState = value
        End Set
    End Property
    Public Property DefaultZip() As String
        Get
            Return m_DefaultZip
        End Get
        Set(ByVal value As String)
            m_DefaultZip = value
        End Set
    End Property
    Public Property DefaultAreaCode() As String
        Get
            Return m_DefaultAreaCode
        End Get
        Set(ByVal value As String)
            m_DefaultAreaCode = value
        End Set
    End Property
    Public Property PhoneMask() As String
        Get
            Return m_PhoneMask
        End Get
        Set(ByVal value As String)
            m_PhoneMask = value
        End Set
    End Property

    Public Property DiscType() As Boolean
        Get
            Return m_DiscType
        End Get
        Set(ByVal value As Boolean)
            m_DiscType = value
        End Set
    End Property
    ''' <summary>
    ''' Setting 0.1 here stores the nearest Single, about 0.100000001, so adding many such amounts
    ''' can drift away from the exact decimal total.
    ''' </summary>
    Public Property DiscAmount() As Single
        Get
            Return m_DiscAmount
        End Get
        Set(ByVal value As Single)
            m_DiscAmount = value
        End Set
    End Property
    Public Property DiscRound() As Single
        Get
            Return m_DiscRound
        End Get
        Set(ByVal value As Single)
            m_DiscRound = value
        End Set
    End Property
    Public Property LateChgType() As Boolean
        Get
            Return m_LateChgType
        End Get
        Set(ByVal value As Boolean)
            m_LateChgType = value
        End Set
    End Property
    Public Property LateChgAmt() As Single
        Get
            Return m_LateChgAmt
        End Get
        Set(ByVal value As Single)
            m_LateChgAmt = value
        End Set
    End Property
    Public Property ClassTuition() As Single
        Get
            Return m_ClassTuition
        End Get
        Set(ByVal value As Single)
            m_ClassTuition = value
        End Set
    End Property
    ''' <summary>
    ''' The setter accepts 0 or a negative number; any limit on class size has to be enforced by the
    ''' caller.
    ''' </summary>
    Public Property ClassSizeMax() As Integer
        Get
            Return m_ClassSizeMax
        End Get
        Set(ByVal value As Integer)
            m_ClassSizeMax = value
        End Set
    End Property
    Public Property ClassLength() As Integer
        Get
            Return m_ClassLength
        End Get
        Set(ByVal value As Integer)
            m_ClassLength = value
        End Set
    End Property
    Public Property ClassConflictChk() As Boolean
        Get
            Return m_ClassConflictChk
        End Get
        Set(ByVal value As Boolean)
            m_ClassConflictChk = value
        End Set
    End Property
    Public Property ClassSortOrder() As Integer
        Get
            Return m_ClassSortOrder
        End Get
        Set(ByVal value As Integer)
            m_ClassSortOrder = value
        End Set
    End Property
    ''' <summary>
    ''' Reading this before a load returns Date.MinValue, which callers can tell apart from a real
    ''' date only by comparing against that value.
    ''' </summary>
    Public Property StudentGradeUpdate() As Date
        Get
            Return m_StudentGradeUpdate
        End Get
        Set(ByVal value As Date)
            m_StudentGradeUpdate = value
        End Set
    End Property
    ''' <summary>
    ''' The getter returns the stored string and no comparison or transformation is done here.
    ''' </summary>
    Public Property SPassword() As String
        Get
            Return m_SPassword
        End Get
        Set(ByVal value As String)
            m_SPassword = value
        End Set
    End Property
    Public Property OPassword() As String
        Get
            Return m_OPassword
        End Get
        Set(ByVal value As String)
            m_OPassword = value
        End Set
    End Property
    Public Property CPassword() As String
        Get
            Return m_CPassword
        End Get
        Set(ByVal value As String)
            m_CPassword = value
        End Set
    End Property

    ''' <summary>
    ''' AcctProg returns the loaded Integer as is; the class keeps no list of which values are
    ''' allowed.
    ''' </summary>
    Public Property AcctProg() As Integer
        Get
            Return m_AcctProg
        End Get
        Set(ByVal value As Integer)
            m_AcctProg = value
        End Set
    End Property
    Public Property BankAcct() As String
        Get
            Return m_BankAcct
        End Get
        Set(ByVal value As String)
            m_BankAcct = value
        End Set
    End Property
    Public Property CustDepAcct() As String
        Get
            Return m_CustDepAcct
        End Get
        Set(ByVal value As String)
            m_CustDepAcct = value
        End Set
    End Property
    Public Property RefundAcct() As String
        Get
            Return m_RefundAcct
        End Get
        Set(ByVal value As String)
            m_RefundAcct = value
        End Set
    End Property
    Public Property ARAcct() As String
        Get
            Return m_ARAcct
        End Get
        Set(ByVal value As String)
            m_ARAcct = value
        End Set
    End Property
    Public Property DiscountAcct() As String
        Get
            Return m_DiscountAcct
        End Get
        Set(ByVal value As String)
            m_DiscountAcct = value
        End Set
    End Property
    Public Property ST1Acct() As String
        Get
            Return m_ST1Acct
        End Get
        Set(ByVal value As String)
            m_ST1Acct = value
        End Set
    End Property
    Public Property ST1Desc() As String
        Get
            Return m_ST1Desc
        End Get
        Set(ByVal value As String)
            m_ST1Desc = value
        End Set
    End Property
    ''' <summary>
    ''' A rate set here, such as 0.0825, is held as the nearest Single and returned as that value,
    ''' not as the exact decimal that was passed in.
    ''' </summary>
    Public Property ST1Rate() As Single
        Get
            Return m_ST1Rate
        End Get
        Set(ByVal value As Single)
            m_ST1Rate = value
        End Set
    End Property
    Public Property ST2Acct() As String
        Get
            Return m_ST2Acct
        End Get
        Set(ByVal value As String)
            m_ST2Acct = value
        End Set
    End Property
    Public Property ST2Desc() As String
        Get
            Return m_ST2Desc
        End Get
        Set(ByVal value As String)
            m_ST2Desc = value
        End Set
    End Property
    Public Property ST2Rate() As Single
        Get
            Return m_ST2Rate
        End Get
        Set(ByVal value As Single)
            m_ST2Rate = value
        End Set
    End Property
    ''' <summary>
    ''' Setting BackupDate changes only the in-memory value; the next SetFromDataReader call
    ''' overwrites it with the stored column.
    ''' </summary>
    Public Property BackupDate() As Date
        Get
            Return m_BackupDate
        End Get
        Set(ByVal value As Date)
            m_BackupDate = value
        End Set
    End Property
    Public Property BackupPath() As String
        Get
            Return m_BackupPath
        End Get
        Set(ByVal value As String)
            m_BackupPath = value
        End Set
    End Property
    Public Property StatementNote() As String
        Get
            Return m_StatementNote
        End Get
        Set(ByVal value As String)
            m_StatementNote = value
        End Set
    End Property
    Public Property PaymentTerms() As String
        Get
            Return m_PaymentTerms
        End Get
        Set(ByVal value As String)
            m_PaymentTerms = value
        End Set
    End Property
    Public Property ConfirmNote() As String
        Get
            Return m_ConfirmNote
        End Get
        Set(ByVal value As String)
            m_ConfirmNote = value
        End Set
    End Property
    Public Property RegistrationNote() As String
        Get
            Return m_RegistrationNote
        End Get
        Set(ByVal value As String)
            m_RegistrationNote = value
        End Set
    End Property
    Public Property ReceiptNote() As String
        Get
            Return m_ReceiptNote
        End Get
        Set(ByVal value As String)
            m_ReceiptNote = value
        End Set
    End Property
    Public Property CouponNote() As String
        Get
            Return m_CouponNote
        End Get
        Set(ByVal value As String)
            m_CouponNote = value
        End Set
    End Property
    Public Property TaxCreditNote() As String
        Get
            Return m_TaxCreditNote
        End Get
        Set(ByVal value As String)
            m_TaxCreditNote = value
        End Set
    End Property
    Public Property CostumeNote() As String
        Get
            Return m_CostumeNote
        End Get
        Set(ByVal value As String)
            m_CostumeNote = value
        End Set
    End Property
    Public Property RConfirmNote() As String
        Get
            Return m_RConfirmNote
        End Get
        Set(ByVal value As String)
            m_RConfirmNote = value
        End Set
    End Property
    Public Property TuitionSelect() As Integer
        Get
            Return m_TuitionSelect
        End Get
        Set(ByVal value As Integer)
            m_TuitionSelect = value
        End Set
    End Property
    Public Property BalFwd() As Boolean
        Get
            Return m_BalFwd
        End Get
        Set(ByVal value As Boolean)
            m_BalFwd = value
        End Set
    End Property
    Public Property HideAcct() As Boolean
        Get
            Return m_HideAcct
        End Get
        Set(ByVal value As Boolean)
            m_HideAcct = value
        End Set
    End Property
    ''' <summary>
    ''' BackColor is returned as the raw Integer that was loaded or set, with no conversion to a
    ''' color.
    ''' </summary>
    Public Property BackColor() As Integer
        Get
            Return m_BackColor
        End Get
        Set(ByVal value As Integer)
            m_BackColor = value
        End Set
    End Property
    ''' <summary>
    ''' Each RegStu property reads and writes only its own field, so changing RegStu01 leaves
    ''' RegStu02 through RegStu06 untouched.
    ''' </summary>
    Public Property RegStu01() As Single
        Get
            Return m_RegStu01
        End Get
        Set(ByVal value As Single)
            m_RegStu01 = value
        End Set
    End Property
    Public Property RegStu02() As Single
        Get
            Return m_RegStu02
        End Get
        Set(ByVal value As Single)
            m_RegStu02 = value
        End Set
    End Property
    Public Property RegStu03() As Single
        Get
            Return m_RegStu03
        End Get
        Set(ByVal value As Single)
            m_RegStu03 = value
        End Set
    End Property
    Public Property RegStu04() As Single
        Get
            Return m_RegStu04
        End Get
        Set(ByVal value As Single)
            m_RegStu04 = value
        End Set
    End Property
    Public Property RegStu05() As Single
        Get
            Return m_RegStu05
        End Get
        Set(ByVal value As Single)
            m_RegStu05 = value
        End Set
    End Property
    Public Property RegStu06() As Single
        Get
            Return m_RegStu06
        End Get
        Set(ByVal value As Single)
            m_RegStu06 = value
        End Set
    End Property
    Public Property ShipName() As String
        Get
            Return m_ShipName
        End Get
        Set(ByVal value As String)
            m_ShipName = value
        End Set
    End Property
    Public Property ShipAddr() As String
        Get
            Return m_ShipAddr
        End Get
        Set(ByVal value As String)
            m_ShipAddr = value
        End Set
    End Property
    Public Property ShipAddr2() As String
        Get
            Return m_ShipAddr2
        End Get
        Set(ByVal value As String)
            m_ShipAddr2 = value
        End Set
    End Property
    Public Property ShipCity() As String
        Get
            Return m_ShipCity
        End Get
        Set(ByVal value As String)
            m_ShipCity = value
        End Set
    End Property
    Public Property ShipState() As String
        Get
            Return m_ShipState
        End Get
        Set(ByVal value As String)
            m_ShipState = value
        End Set
    End Property
    Public Property ShipZip() As String
        Get
            Return m_ShipZip
        End Get
        Set(ByVal value As String)
            m_ShipZip = value
        End Set
    End Property
    Public Property ShipPhone() As String
        Get
            Return m_ShipPhone
        End Get
        Set(ByVal value As String)
            m_ShipPhone = value
        End Set
    End Property
    Public Property CCProcessor() As String
        Get
            Return m_CCProcessor
        End Get
        Set(ByVal value As String)
            m_CCProcessor = value
        End Set
    End Property
    Public Property CCUserName() As String
        Get
            Return m_CCUserName
        End Get
        Set(ByVal value As String)
            m_CCUserName = value
        End Set
    End Property
    Public Property CCPassword() As String
        Get
            Return m_CCPassword
        End Get
        Set(ByVal value As String)
            m_CCPassword = value
        End Set
    End Property
    ''' <summary>
    ''' The setter takes an Integer, so a merchant number above 2,147,483,647 cannot be stored here
    ''' either.
    ''' </summary>
    Public Property CCMerchantNo() As Integer
        Get
            Return m_CCMerchantNo
        End Get
        Set(ByVal value As Integer)
            m_CCMerchantNo = value
        End Set
    End Property
    ''' <summary>
    ''' The batch number changes only when a caller sets it; nothing in this class increments it.
    ''' </summary>
    Public Property CCBatchNo() As Integer
        Get
            Return m_CCBatchNo
        End Get
        Set(ByVal value As Integer)
            m_CCBatchNo = value
        End Set
    End Property
    ''' <summary>
    ''' CCMaxAmt returns the exact Decimal that was loaded or set, so comparisons against it do not
    ''' suffer Single rounding.
    ''' </summary>
    Public Property CCMaxAmt() As Decimal
        Get
            Return m_CCMaxAmt
        End Get
        Set(ByVal value As Decimal)
            m_CCMaxAmt = value
        End Set
    End Property
    Public Property StmtFmt() As Integer
        Get
            Return m_StmtFmt
        End Get
        Set(ByVal value As Integer)
            m_StmtFmt = value
        End Set
    End Property
    Public Property StmtType() As Integer
        Get
            Return m_StmtType
        End Get
        Set(ByVal value As Integer)
            m_StmtType = value
        End Set
    End Property

    Public Property StmtSNames() As Boolean
        Get
            Return m_StmtSNames
        End Get
        Set(ByVal value As Boolean)
            m_StmtSNames = value
        End Set
    End Property
    ''' <summary>
    ''' StmtTitle is read last in SetFromDataReader but behaves like every other String property
    ''' here.
    ''' </summary>
    Public Property StmtTitle() As String
        Get
            Return m_StmtTitle
        End Get
        Set(ByVal value As String)
            m_StmtTitle = value
        End Set
    End Property

    ''' <summary>
    ''' YearUpdate and Closeout are independent Dates; setting one does not check or change the
    ''' other.
    ''' </summary>
    Public Property YearUpdate() As Date
        Get
            Return m_YearUpdate
        End Get
        Set(ByVal value As Date)
            m_YearUpdate = value
        End Set
    End Property
    Public Property Closeout() As Date
        Get
            Return m_Closeout
        End Get
        Set(ByVal value As Date)
            m_Closeout = value
        End Set
    End Property
    ''' <summary>
    ''' Drawer is Decimal, so adding 0.10 ten times through this setter gives exactly 1.00, unlike
    ''' the Single amounts above.
    ''' </summary>
    Public Property Drawer() As Decimal
        Get
            Return m_Drawer
        End Get
        Set(ByVal value As Decimal)
            m_Drawer = value
        End Set
    End Property


End Class
