''' <summary>
''' Holds one account row in memory as private m_ fields, which SetFromDataReader fills in a single
''' pass from an OleDbDataReader already positioned on a row. Public properties then read or change
''' those fields. Each getter returns its field and each setter stores the value unchanged, with no
''' validation, conversion or change tracking, so a setter changes only this object and not the row
''' it was read from. The m_ fields are the only state the loader and the properties share: loaded
''' values are what the getters return until a setter overwrites them. An object never passed to
''' SetFromDataReader keeps the language defaults: Nothing for strings, 0 for numbers, False for
''' flags and DateTime.MinValue for dates.
''' </summary>
Public Class AcctRec
    ''' <summary>
    ''' The class places no rule on this value or on m_AcctID, so zero, negatives or the same pair
    ''' in two objects are all kept as given.
    ''' </summary>
    Private m_SchId As Integer
    Private m_AcctID As Integer
    Private m_LName As String
    Private m_FName As String
    Private m_Address As String
    Private m_City As String
    Private m_State As String
    Private m_ZipCode As String
    Private m_Phone As String
    Private m_EMail As String
    Private m_AcctSSN As String
    ''' <summary>
    ''' Filled from the column PrivateF and exposed through the property PrivateF, so only this
    ''' field's name differs; search for PrivateF when tracing where it is read or written.
    ''' </summary>
    Private m_Private As Boolean
    Private m_DateReg As Date
    Private m_InactiveDate As Date
    Private m_Status As Integer
    Private m_BillingFreq As Integer
    ''' <summary>
    ''' Money values here are Single, which keeps about seven significant digits, so large or
    ''' fractional amounts are approximated on load and on every assignment.
    ''' </summary>
    Private m_Balance As Single
    Private m_LastPmtDate As Date
    Private m_LastPmtAmt As Single
    Private m_NoStudents As Integer
    Private m_TuitionSel As Integer
    Private m_Alert As String
    Private m_Source As String
    Private m_MTuition As Single
    Private m_ClassTime As Integer
    Private m_P1Name As String
    Private m_P1EMail As String
    Private m_P1Phone As String
    Private m_P1Cell As String
    Private m_P1Work As String
    Private m_P2Name As String
    Private m_P2EMail As String
    Private m_P2Phone As String
    Private m_P2Cell As String
    Private m_P2Work As String
    Private m_E1Name As String
    Private m_E1Phone As String
    Private m_E2Name As String
    Private m_E2Phone As String
    Private m_E3Name As String
    Private m_E3Phone As String
    Private m_E4Name As String
    Private m_E4Phone As String
    ''' <summary>
    ''' Among the card fields, only CCType, CCConsentID and CCDate are Integer and CCMonthly is
    ''' Boolean; the rest hold text exactly as stored in the row.
    ''' </summary>
    Private m_CCType As Integer
    Private m_CCNumber As String
    Private m_CCCVV As String
    Private m_CCTrail As String
    Private m_CCExpire As String
    Private m_CCFName As String
    Private m_CCLName As String
    Private m_CCAddress As String
    Private m_CCCity As String
    Private m_CCState As String
    Private m_CCZip As String
    Private m_CCConsentID As Integer
    Private m_CCToken As String
    Private m_CCMonthly As Boolean
    ''' <summary>
    ''' An Integer rather than a Date, so it holds whatever whole number the column has and is not
    ''' parsed or checked as a calendar value.
    ''' </summary>
    Private m_CCDate As Integer
    Private m_Notes As String
    Private m_AccountFee As String
    ''' <summary>
    ''' Kept separately from the text m_AccountFee; nothing in the class keeps the two consistent
    ''' with each other.
    ''' </summary>
    Private m_AccountFeeAmount As Single

    ''' <summary>
    ''' Twelve numbered Single values followed by m_CTuition; the class neither sums them nor checks
    ''' m_CTuition against them.
    ''' </summary>
    Private m_CT01 As Single
    Private m_CT02 As Single
    Private m_CT03 As Single
    Private m_CT04 As Single
    Private m_CT05 As Single
    Private m_CT06 As Single
    Private m_CT07 As Single
    Private m_CT08 As Single
    Private m_CT09 As Single
    Private m_CT10 As Single
    Private m_CT11 As Single
    Private m_CT12 As Single
    Private m_CTuition As Single

    ''' <summary>
    ''' Copies every column of the reader's current row into the matching field. The caller must
    ''' have called Read and got True, otherwise the reader raises InvalidOperationException. The
    ''' method neither advances nor closes the reader, so the caller keeps owning it. Columns are
    ''' looked up by name, so their order in the query does not matter, but each named column must
    ''' exist or IndexOutOfRangeException is raised. Conversions run top to bottom, so a failure
    ''' partway leaves the earlier fields updated and the later ones holding their previous values.
    ''' </summary>
    Public Sub SetFromDataReader(dr As OleDb.OleDbDataReader)
        ' CInt rounds a fractional numeric value to the nearest even whole number (2.5 gives 2,
        ' 3.5 gives 4), raises OverflowException past the Integer range, and raises
        ' InvalidCastException on DBNull.
        m_SchId = CInt(dr.Item("SchID"))
        m_AcctID = CInt(dr.Item("AcctID"))
        ' CStr raises InvalidCastException on DBNull instead of returning an empty string. A text
        ' column holding an empty string loads fine, but the same column holding NULL stops the
        ' whole load here.
        m_LName = CStr(dr.Item("LName"))
        m_FName = CStr(dr.Item("FName"))
        m_Address = CStr(dr.Item("Address"))
        m_City = CStr(dr.Item("City"))
        m_State = CStr(dr.Item("State"))
        m_ZipCode = CStr(dr.Item("ZipCode"))
        m_Phone = CStr(dr.Item("Phone"))
        m_EMail = CStr(dr.Item("EMail"))
        m_AcctSSN = CStr(dr.Item("AcctSSN"))
        ' CBool maps numeric 0 to False and any other number, such as 1 or -1, to True. The text
        ' "True" or "False" parses, and any other text raises an exception.
        m_Private = CBool(dr.Item("PrivateF"))
        ' A Date column is taken as is. A text value is parsed with the current culture, so the
        ' same string can give a different day on machines with different regional settings.
        ' DBNull raises InvalidCastException.
        m_DateReg = CDate(dr.Item("DateReg"))
        ' Like every other CDate here, this fails on NULL, so the row must carry a non-NULL value
        ' in this column even for an account that has never been made inactive.
        m_InactiveDate = CDate(dr.Item("InactiveDate"))
        m_Status = CInt(dr.Item("Status"))
        m_BillingFreq = CInt(dr.Item("BillingFreq"))
        ' CSng narrows Double or Decimal values: a stored 1234567.89 becomes the nearest Single,
        ' 1234567.875, which displays as 1234568.
        m_Balance = CSng(dr.Item("Balance"))
        ' Same NULL rule as the other dates: a row with no recorded payment must still hold some
        ' date value here for the load to succeed.
        m_LastPmtDate = CDate(dr.Item("LastPmtDate"))
        m_LastPmtAmt = CSng(dr.Item("LastPmtAmt"))
        m_NoStudents = CInt(dr.Item("NoStudents"))
        m_TuitionSel = CInt(dr.Item("TuitionSel"))
        m_Alert = CStr(dr.Item("Alert"))
        m_Source = CStr(dr.Item("Source"))
        m_MTuition = CSng(dr.Item("MTuition"))
        m_ClassTime = CInt(dr.Item("ClassTime"))
        m_P1Name = CStr(dr.Item("P1Name"))
        m_P1EMail = CStr(dr.Item("P1EMail"))
        m_P1Phone = CStr(dr.Item("P1Phone"))
        m_P1Cell = CStr(dr.Item("P1Cell"))
        m_P1Work = CStr(dr.Item("P1Work"))
        m_P2Name = CStr(dr.Item("P2Name"))
        m_P2EMail = CStr(dr.Item("P2EMail"))
        m_P2Phone = CStr(dr.Item("P2Phone"))
        m_P2Cell = CStr(dr.Item("P2Cell"))
        m_P2Work = CStr(dr.Item("P2Work"))
        m_E1Name = CStr(dr.Item("E1Name"))
        m_E1Phone = CStr(dr.Item("E1Phone"))
        m_E2Name = CStr(dr.Item("E2Name"))
        m_E2Phone = CStr(dr.Item("E2Phone"))
        m_E3Name = CStr(dr.Item("E3Name"))
        m_E3Phone = CStr(dr.Item("E3Phone"))
        m_E4Name = CStr(dr.Item("E4Name"))
        m_E4Phone = CStr(dr.Item("E4Phone"))
        m_CCType = CInt(dr.Item("CCType"))
        ' The card text fields are copied as read, with no formatting or trimming, so the getters
        ' return exactly the stored text.
        m_CCNumber = CStr(dr.Item("CCNumber"))
        m_CCCVV = CStr(dr.Item("CCCVV"))
        m_CCTrail = CStr(dr.Item("CCTrail"))
        m_CCExpire = CStr(dr.Item("CCExpire"))
        m_CCFName = CStr(dr.Item("CCFName"))
        m_CCLName = CStr(dr.Item("CCLName"))
        m_CCAddress = CStr(dr.Item("CCAddress"))
        m_CCCity = CStr(dr.Item("CCCity"))
        m_CCState = CStr(dr.Item("CCState"))
        m_CCZip = CStr(dr.Item("CCZip"))
        ' An Integer conversion like CCType and CCDate, so the rounding and overflow behaviour
        ' described for CInt above applies here too.
        m_CCConsentID = CInt(dr.Item("CCConsentID"))
        m_CCToken = CStr(dr.Item("CCToken"))
        m_CCMonthly = CBool(dr.Item("CCMonthly"))
        m_CCDate = CInt(dr.Item("CCDate"))
        m_Notes = CStr(dr.Item("Notes"))
        m_AccountFee = CStr(dr.Item("AccountFee"))
        ' Read as a separate Single and never derived from AccountFee, which is loaded as text on
        ' the line before.
        m_AccountFeeAmount = CSng(dr.Item("AccountFeeAmount"))

        ' The twelve numbered columns are read one by one in numeric order. A NULL in CT07, for
        ' example, leaves CT01 to CT06 updated while CT08 to CT12 and CTuition keep their previous
        ' values.
        m_CT01 = CSng(dr.Item("CT01"))
        m_CT02 = CSng(dr.Item("CT02"))
        m_CT03 = CSng(dr.Item("CT03"))
        m_CT04 = CSng(dr.Item("CT04"))
        m_CT05 = CSng(dr.Item("CT05"))
        m_CT06 = CSng(dr.Item("CT06"))
        m_CT07 = CSng(dr.Item("CT07"))
        m_CT08 = CSng(dr.Item("CT08"))
        m_CT09 = CSng(dr.Item("CT09"))
        m_CT10 = CSng(dr.Item("CT10"))
        m_CT11 = CSng(dr.Item("CT11"))
        m_CT12 = CSng(dr.Item("CT12"))
        ' Read last, so it changes only when every earlier conversion in the method has succeeded.
        m_CTuition = CSng(dr.Item("CTuition"))
        Return
    End Sub

    ''' <summary>
    ''' Every property from here on follows the same pattern: the getter returns the backing field
    ''' and the setter assigns it without checks, so 0 or negative values are accepted as given.
    ''' </summary>
    Public Property SchID() As Integer
        Get
            Return m_SchId
        End Get
        Set(ByVal Value As Integer)
            m_SchId = Value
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
    ''' A loaded object never holds Nothing here, because CStr either yields a string or throws. The
    ''' setter, however, accepts Nothing, so callers that assign names should not assume a non-null
    ''' value.
    ''' </summary>
    Public Property LName() As String
        Get
            Return m_LName
        End Get
        Set(ByVal Value As String)
            m_LName = Value
        End Set
    End Property

    Public Property FName() As String
        Get
            Return m_FName
        End Get
        Set(ByVal Value As String)
            m_FName = Value
        End Set
    End Property

    Public Property Address() As String
        Get
            Return m_Address
        End Get
        Set(ByVal Value As String)
            m_Address = Value
        End Set
    End Property

    Public Property City() As String
        Get
            Return m_City
        End Get
        Set(ByVal Value As String)
            m_City = Value
        End Set
    End Property

    Public Property State() As String
        Get
            Return m_State
        End Get
        Set(ByVal Value As String)
            m_State = Value
        End Set
    End Property

    Public Property ZipCode() As String
        Get
            Return m_ZipCode
        End Get
        Set(ByVal Value As String)
            m_ZipCode = Value
        End Set
    End Property

    Public Property Phone() As String
        Get
            Return m_Phone
        End Get
        Set(ByVal Value As String)
            m_Phone = Value
        End Set
    End Property

    Public Property EMail() As String
        Get
            Return m_EMail
        End Get
        Set(ByVal Value As String)
            m_EMail = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept as a String, so leading zeros survive: text such as "0123" stays "0123", whereas an
    ''' Integer would hold 123.
    ''' </summary>
    Public Property AcctSSN() As String
        Get
            Return m_AcctSSN
        End Get
        Set(ByVal Value As String)
            m_AcctSSN = Value
        End Set
    End Property


    ''' <summary>
    ''' Reads and writes m_Private; the property name matches the column, not the field.
    ''' </summary>
    Public Property PrivateF() As Boolean
        Get
            Return m_Private
        End Get
        Set(ByVal Value As Boolean)
            m_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds DateTime.MinValue until loaded or set, which callers can tell apart from a real
    ''' registration date.
    ''' </summary>
    Public Property DateReg() As Date
        Get
            Return m_DateReg
        End Get
        Set(ByVal Value As Date)
            m_DateReg = Value
        End Set
    End Property

    Public Property InactiveDate() As Date
        Get
            Return m_InactiveDate
        End Get
        Set(ByVal Value As Date)
            m_InactiveDate = Value
        End Set
    End Property


    Public Property Status() As Integer
        Get
            Return m_Status
        End Get
        Set(ByVal Value As Integer)
            m_Status = Value
        End Set
    End Property

    Public Property BillingFreq() As Integer
        Get
            Return m_BillingFreq
        End Get
        Set(ByVal Value As Integer)
            m_BillingFreq = Value
        End Set
    End Property

    ''' <summary>
    ''' Values assigned here are also rounded to Single precision, so 0.1 is stored only
    ''' approximately, and repeated additions done by callers can drift by small fractions.
    ''' </summary>
    Public Property Balance() As Single
        Get
            Return m_Balance
        End Get
        Set(ByVal Value As Single)
            m_Balance = Value
        End Set
    End Property

    Public Property LastPmtDate() As Date
        Get
            Return m_LastPmtDate
        End Get
        Set(ByVal Value As Date)
            m_LastPmtDate = Value
        End Set
    End Property

    Public Property LastPmtAmt() As Single
        Get
            Return m_LastPmtAmt
        End Get
        Set(ByVal Value As Single)
            m_LastPmtAmt = Value
        End Set
    End Property

    ''' <summary>
    ''' Independent of every other field; the class does not compare this count against anything.
    ''' </summary>
    Public Property NoStudents() As Integer
        Get
            Return m_NoStudents
        End Get
        Set(ByVal Value As Integer)
            m_NoStudents = Value
        End Set
    End Property

    Public Property TuitionSel() As Integer
        Get
            Return m_TuitionSel
        End Get
        Set(ByVal Value As Integer)
            m_TuitionSel = Value
        End Set
    End Property

    Public Property Alert() As String
        Get
            Return m_Alert
        End Get
        Set(ByVal Value As String)
            m_Alert = Value
        End Set
    End Property

    Public Property Source() As String
        Get
            Return m_Source
        End Get
        Set(ByVal Value As String)
            m_Source = Value
        End Set
    End Property

    Public Property MTuition() As Single
        Get
            Return m_MTuition
        End Get
        Set(ByVal Value As Single)
            m_MTuition = Value
        End Set
    End Property

    Public Property ClassTime() As Integer
        Get
            Return m_ClassTime
        End Get
        Set(ByVal Value As Integer)
            m_ClassTime = Value
        End Set
    End Property

    Public Property P1Name() As String
        Get
            Return m_P1Name
        End Get
        Set(ByVal Value As String)
            m_P1Name = Value
        End Set
    End Property

    Public Property P1EMail() As String
        Get
            Return m_P1EMail
        End Get
        Set(ByVal Value As String)
            m_P1EMail = Value
        End Set
    End Property

    Public Property P1Phone() As String
        Get
            Return m_P1Phone
        End Get
        Set(ByVal Value As String)
            m_P1Phone = Value
        End Set
    End Property

    Public Property P1Cell() As String
        Get
            Return m_P1Cell
        End Get
        Set(ByVal Value As String)
            m_P1Cell = Value
        End Set
    End Property

    Public Property P1Work() As String
        Get
            Return m_P1Work
        End Get
        Set(ByVal Value As String)
            m_P1Work = Value
        End Set
    End Property

    Public Property P2Name() As String
        Get
            Return m_P2Name
        End Get
        Set(ByVal Value As String)
            m_P2Name = Value
        End Set
    End Property

    Public Property P2EMail() As String
        Get
            Return m_P2EMail
        End Get
        Set(ByVal Value As String)
            m_P2EMail = Value
        End Set
    End Property

    Public Property P2Phone() As String
        Get
            Return m_P2Phone
        End Get
        Set(ByVal Value As String)
            m_P2Phone = Value
        End Set
    End Property

    Public Property P2Cell() As String
        Get
            Return m_P2Cell
        End Get
        Set(ByVal Value As String)
            m_P2Cell = Value
        End Set
    End Property

    Public Property P2Work() As String
        Get
            Return m_P2Work
        End Get
        Set(ByVal Value As String)
            m_P2Work = Value
        End Set
    End Property

    Public Property E1Name() As String
        Get
            Return m_E1Name
        End Get
        Set(ByVal Value As String)
            m_E1Name = Value
        End Set
    End Property

    Public Property E1Phone() As String
        Get
            Return m_E1Phone
        End Get
        Set(ByVal Value As String)
            m_E1Phone = Value
        End Set
    End Property

    Public Property E2Name() As String
        Get
            Return m_E2Name
        End Get
        Set(ByVal Value As String)
            m_E2Name = Value
        End Set
    End Property

    Public Property E2Phone() As String
        Get
            Return m_E2Phone
        End Get
        Set(ByVal Value As String)
            m_E2Phone = Value
        End Set
    End Property

    Public Property E3Name() As String
        Get
            Return m_E3Name
        End Get
        Set(ByVal Value As String)
            m_E3Name = Value
        End Set
    End Property

    Public Property E3Phone() As String
        Get
            Return m_E3Phone
        End Get
        Set(ByVal Value As String)
            m_E3Phone = Value
        End Set
    End Property

    Public Property E4Name() As String
        Get
            Return m_E4Name
        End Get
        Set(ByVal Value As String)
            m_E4Name = Value
        End Set
    End Property

    Public Property E4Phone() As String
        Get
            Return m_E4Phone
        End Get
        Set(ByVal Value As String)
            m_E4Phone = Value
        End Set
    End Property

    ''' <summary>
    ''' A whole-number code; the setter does not restrict it to any range of values.
    ''' </summary>
    Public Property CCType() As Integer
        Get
            Return m_CCType
        End Get
        Set(ByVal Value As Integer)
            m_CCType = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the string exactly as loaded or assigned; nothing in the class reformats it.
    ''' </summary>
    Public Property CCNumber() As String
        Get
            Return m_CCNumber
        End Get
        Set(ByVal Value As String)
            m_CCNumber = Value
        End Set
    End Property

    Public Property CCCVV() As String
        Get
            Return m_CCCVV
        End Get
        Set(ByVal Value As String)
            m_CCCVV = Value
        End Set
    End Property

    Public Property CCTrail() As String
        Get
            Return m_CCTrail
        End Get
        Set(ByVal Value As String)
            m_CCTrail = Value
        End Set
    End Property

    Public Property CCExpire() As String
        Get
            Return m_CCExpire
        End Get
        Set(ByVal Value As String)
            m_CCExpire = Value
        End Set
    End Property

    Public Property CCFName() As String
        Get
            Return m_CCFName
        End Get
        Set(ByVal Value As String)
            m_CCFName = Value
        End Set
    End Property

    Public Property CCLName() As String
        Get
            Return m_CCLName
        End Get
        Set(ByVal Value As String)
            m_CCLName = Value
        End Set
    End Property

    Public Property CCAddress() As String
        Get
            Return m_CCAddress
        End Get
        Set(ByVal Value As String)
            m_CCAddress = Value
        End Set
    End Property

    Public Property CCCity() As String
        Get
            Return m_CCCity
        End Get
        Set(ByVal Value As String)
            m_CCCity = Value
        End Set
    End Property

    Public Property CCState() As String
        Get
            Return m_CCState
        End Get
        Set(ByVal Value As String)
            m_CCState = Value
        End Set
    End Property

    Public Property CCZip() As String
        Get
            Return m_CCZip
        End Get
        Set(ByVal Value As String)
            m_CCZip = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given; the class does not look this number up or check it against the other card
    ''' fields.
    ''' </summary>
    Public Property CCConsentID() As Integer
        Get
            Return m_CCConsentID
        End Get
        Set(ByVal Value As Integer)
            m_CCConsentID = Value
        End Set
    End Property

    Public Property CCToken() As String
        Get
            Return m_CCToken
        End Get
        Set(ByVal Value As String)
            m_CCToken = Value
        End Set
    End Property

    ''' <summary>
    ''' Loaded through CBool, so a numeric column value of 0 reads back here as False and any other
    ''' number as True.
    ''' </summary>
    Public Property CCMonthly() As Boolean
        Get
            Return m_CCMonthly
        End Get
        Set(ByVal Value As Boolean)
            m_CCMonthly = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the Integer from the CCDate column, not a Date; any interpretation of the number is
    ''' left to callers.
    ''' </summary>
    Public Property CCDate() As Integer
        Get
            Return m_CCDate
        End Get
        Set(ByVal Value As Integer)
            m_CCDate = Value
        End Set
    End Property

    Public Property Notes() As String
        Get
            Return m_Notes
        End Get
        Set(ByVal Value As String)
            m_Notes = Value
        End Set
    End Property

    Public Property AccountFee() As String
        Get
            Return m_AccountFee
        End Get
        Set(ByVal Value As String)
            m_AccountFee = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this does not change AccountFee, and setting AccountFee does not change this.
    ''' </summary>
    Public Property AccountFeeAmount() As Single
        Get
            Return m_AccountFeeAmount
        End Get
        Set(ByVal Value As Single)
            m_AccountFeeAmount = Value
        End Set
    End Property

    ''' <summary>
    ''' CT01 through CT12 are twelve identical pass-through properties, each backed by its own
    ''' numbered field.
    ''' </summary>
    Public Property CT01() As Single
        Get
            Return m_CT01
        End Get
        Set(ByVal Value As Single)
            m_CT01 = Value
        End Set
    End Property

    Public Property CT02() As Single
        Get
            Return m_CT02
        End Get
        Set(ByVal Value As Single)
            m_CT02 = Value
        End Set
    End Property

    Public Property CT03() As Single
        Get
            Return m_CT03
        End Get
        Set(ByVal Value As Single)
            m_CT03 = Value
        End Set
    End Property

    Public Property CT04() As Single
        Get
            Return m_CT04
        End Get
        Set(ByVal Value As Single)
            m_CT04 = Value
        End Set
    End Property

    Public Property CT05() As Single
        Get
            Return m_CT05
        End Get
        Set(ByVal Value As Single)
            m_CT05 = Value
        End Set
    End Property

    Public Property CT06() As Single
        Get
            Return m_CT06
        End Get
        Set(ByVal Value As Single)
            m_CT06 = Value
        End Set
    End Property

    Public Property CT07() As Single
        Get
            Return m_CT07
        End Get
        Set(ByVal Value As Single)
            m_CT07 = Value
        End Set
    End Property

    Public Property CT08() As Single
        Get
            Return m_CT08
        End Get
        Set(ByVal Value As Single)
            m_CT08 = Value
        End Set
    End Property

    Public Property CT09() As Single
        Get
            Return m_CT09
        End Get
        Set(ByVal Value As Single)
            m_CT09 = Value
        End Set
    End Property

    Public Property CT10() As Single
        Get
            Return m_CT10
        End Get
        Set(ByVal Value As Single)
            m_CT10 = Value
        End Set
    End Property

    Public Property CT11() As Single
        Get
            Return m_CT11
        End Get
        Set(ByVal Value As Single)
            m_CT11 = Value
        End Set
    End Property

    Public Property CT12() As Single
        Get
            Return m_CT12
        End Get
        Set(ByVal Value As Single)
            m_CT12 = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting any CTnn property does not change this value, and setting this one leaves the twelve
    ''' numbered values as they are.
    ''' </summary>
    Public Property CTuition() As Single
        Get
            Return m_CTuition
        End Get
        Set(ByVal Value As Single)
            m_CTuition = Value
        End Set
    End Property


End Class
