''' <summary>
''' Plain data holder for one student row. Setters store the value as given, with no range, null or
''' format checks, so any validation has to happen before a value reaches this record.
''' </summary>
Public Class StuRec
    ''' <summary>
    ''' Each field backs one public property and starts at its type's default until
    ''' SetFromDataReader or a setter writes it: 0 for the numeric fields, Nothing for the String
    ''' fields and False for the Boolean fields.
    ''' </summary>
    Private m_SchID As Integer
    Private m_StuID As Integer
    Private m_ScanKey As String
    Private m_AcctID As Integer
    Private m_LName As String
    Private m_FName As String
    Private m_Address As String
    Private m_City As String
    Private m_State As String
    ''' <summary>
    ''' Postal code is kept as text. A text column value such as "02134" keeps its leading zero,
    ''' while a numeric column holding 2134 would arrive here as "2134".
    ''' </summary>
    Private m_ZipCode As String
    Private m_Phone As String
    Private m_Cell As String
    Private m_EMail As String
    Private m_SSN As String
    Private m_Private As Boolean
    Private m_Status As Integer
    Private m_DateReg As Date
    Private m_InactiveDate As Date
    Private m_TuitionSel As Integer
    Private m_Gender As Boolean
    Private m_Discount As Boolean
    Private m_BirthDate As Date
    Private m_School As String
    Private m_Grade As String
    ''' <summary>
    ''' The year started is text, but the count of years beside it is an Integer. Nothing in this
    ''' class derives one from the other, so the two can disagree.
    ''' </summary>
    Private m_YearStarted As String
    Private m_YearsAtSchool As Integer
    Private m_AcctName As String
    Private m_NoClasses As Integer
    Private m_MTuition As Single
    Private m_ClassTime As Integer
    Private m_Bust As Single
    Private m_Hips As Single
    Private m_Waist As Single
    Private m_Inseam As Single
    Private m_Girth As Single
    Private m_DrName As String
    Private m_DrPhone As String
    Private m_Allergies As String
    Private m_OtherMed As String
    Private m_PicturePath As String
    Private m_Notes As String
    ''' <summary>
    ''' The fee text and the Single fee amount below are stored independently. Setting one never
    ''' changes the other.
    ''' </summary>
    Private m_StudentFee As String
    Private m_StudentFeeAmount As Single
    ''' <summary>
    ''' The card use count, expiry date and the two card class numbers are separate values. This
    ''' class keeps no rule linking them, such as an expiry check or a use counter.
    ''' </summary>
    Private m_CardUses As Integer
    Private m_CardExpire As Date
    Private m_CardClass1 As Integer
    Private m_CardClass2 As Integer
    Private m_OLReg As Boolean

    ''' <summary>
    ''' Copies one row into the fields by column name, so the column order of the query does not
    ''' matter, but every named column must be present or Item throws IndexOutOfRangeException. The
    ''' reader must already be on a row, after Read() returned True.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As System.Data.OleDb.OleDbDataReader)
        ' Each assignment converts from Object implicitly, which needs Option Strict Off. A DBNull
        ' in any column throws InvalidCastException, String fields included. The fields assigned
        ' before the failing column keep their new values and the rest keep their old ones, so a
        ' failed load leaves a mixed record. OleDbDataReader falls back to a case-insensitive name
        ' match, so "SchId" still finds a column spelled SchID.
        m_SchID = dr.Item("SchId")
        ' Integer fields round a fractional column value to the nearest whole number, with halves
        ' going to the even neighbour: 2.5 becomes 2 and 3.5 becomes 4. A value outside the
        ' Integer range throws OverflowException, which leaves the partly loaded record described
        ' above.
        m_StuID = dr.Item("StuID")
        ' A String field accepts any non-null column type and stores its text form. A numeric key
        ' of 1001 arrives as "1001". An empty text column stays "", unlike a DBNull, which throws.
        m_ScanKey = dr.Item("ScanKey")
        m_AcctID = dr.Item("AcctID")
        m_LName = dr.Item("LName")
        m_FName = dr.Item("FName")
        m_Address = dr.Item("Address")
        m_City = dr.Item("City")
        m_State = dr.Item("State")
        ' A numeric zip column loses leading zeros at this point, so the stored text depends on
        ' the column's type as well as its value.
        m_ZipCode = dr.Item("ZipCode")
        m_Phone = dr.Item("Phone")
        m_Cell = dr.Item("Cell")
        m_EMail = dr.Item("EMail")
        m_SSN = dr.Item("SSN")
        ' The column is named PrivateF while the field is m_Private. The public property uses the
        ' column's name.
        m_Private = dr.Item("PrivateF")
        ' The status number is copied as it is. This class attaches no meaning to the individual
        ' values.
        m_Status = dr.Item("Status")
        ' Date is a value type, so a date field can never hold Nothing. A record that was never
        ' loaded reports 01/01/0001 for these dates.
        m_DateReg = dr.Item("DateReg")
        m_InactiveDate = dr.Item("InactiveDate")
        m_TuitionSel = dr.Item("TuitionSel")
        ' Boolean fields follow VB conversion rules, so a numeric column value of any nonzero
        ' number becomes True.
        m_Gender = dr.Item("Gender")
        m_Discount = dr.Item("Discount")
        m_BirthDate = dr.Item("BirthDate")
        m_School = dr.Item("School")
        m_Grade = dr.Item("Grade")
        m_YearStarted = dr.Item("YearStarted")
        ' The Integer field receives the column with the rounding and overflow rules noted at
        ' StuID, even though its public property exposes it as a String.
        m_YearsAtSchool = dr.Item("YearsAtSchool")
        m_AcctName = dr.Item("AcctName")
        m_NoClasses = dr.Item("NoClasses")
        ' Values are narrowed to Single, which keeps about seven significant digits. For example,
        ' 1234567.89 from a Double or Decimal column is stored as 1234567.875.
        m_MTuition = dr.Item("MTuition")
        m_ClassTime = dr.Item("ClassTime")
        ' The measurements use the same Single narrowing as the tuition. No unit is recorded with
        ' them.
        m_Bust = dr.Item("Bust")
        m_Hips = dr.Item("Hips")
        m_Waist = dr.Item("Waist")
        m_Inseam = dr.Item("Inseam")
        m_Girth = dr.Item("Girth")
        m_DrName = dr.Item("DrName")
        m_DrPhone = dr.Item("DrPhone")
        m_Allergies = dr.Item("Allergies")
        m_OtherMed = dr.Item("OtherMed")
        ' The picture path is stored as text only. Nothing here opens the file or checks that it
        ' exists.
        m_PicturePath = dr.Item("PicturePath")
        m_Notes = dr.Item("Notes")
        m_StudentFee = dr.Item("StudentFee")
        m_StudentFeeAmount = dr.Item("StudentFeeAmount")
        m_CardUses = dr.Item("CardUses")
        ' A text column, rather than a date column, is parsed as a date under the current culture.
        ' Text that does not parse throws InvalidCastException.
        m_CardExpire = dr.Item("CardExpire")
        m_CardClass1 = dr.Item("CardClass1")
        m_CardClass2 = dr.Item("CardClass2")

    End Sub
    ''' <summary>
    ''' Every setter writes its field at once with no checks. A value set through any property that
    ''' SetFromDataReader loads is replaced the next time SetFromDataReader runs on this instance.
    ''' </summary>
    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal value As Integer)
            m_SchID = value
        End Set
    End Property
    Public Property StuID() As Integer
        Get
            Return m_StuID
        End Get
        Set(ByVal value As Integer)
            m_StuID = value
        End Set
    End Property
    ''' <summary>
    ''' Until a row is loaded or the setter runs, this returns Nothing rather than "". Callers that
    ''' compare or trim the key have to allow for that.
    ''' </summary>
    Public Property ScanKey() As String
        Get
            Return m_ScanKey
        End Get
        Set(ByVal value As String)
            m_ScanKey = value
        End Set
    End Property
    Public Property AcctID() As Integer
        Get
            Return m_AcctID
        End Get
        Set(ByVal value As Integer)
            m_AcctID = value
        End Set
    End Property
    Public Property LName() As String
        Get
            Return m_LName
        End Get
        Set(ByVal value As String)
            m_LName = value
        End Set
    End Property
    Public Property FName() As String
        Get
            Return m_FName
        End Get
        Set(ByVal value As String)
            m_FName = value
        End Set
    End Property
    Public Property Address() As String
        Get
            Return m_Address
        End Get
        Set(ByVal value As String)
            m_Address = value
        End Set
    End Property
    Public Property City() As String
        Get
            Return m_City
        End Get
        Set(ByVal value As String)
            m_City = value
        End Set
    End Property
    Public Property State() As String
        Get
            Return m_State
        End Get
        Set(ByVal value As String)
            m_State = value
        End Set
    End Property
    Public Property ZipCode() As String
        Get
            Return m_ZipCode
        End Get
        Set(ByVal value As String)
            m_ZipCode = value
        End Set
    End Property
    Public Property Phone() As String
        Get
            Return m_Phone
        End Get
        Set(ByVal value As String)
            m_Phone = value
        End Set
    End Property
    Public Property Cell() As String
        Get
            Return m_Cell
        End Get
        Set(ByVal value As String)
            m_Cell = value
        End Set
    End Property
    Public Property EMail() As String
        Get
            Return m_EMail
        End Get
        Set(ByVal value As String)
            m_EMail = value
        End Set
    End Property
    ''' <summary>
    ''' The value is returned exactly as stored, with no masking or formatting applied here.
    ''' </summary>
    Public Property SSN() As String
        Get
            Return m_SSN
        End Get
        Set(ByVal value As String)
            m_SSN = value
        End Set
    End Property
    ''' <summary>
    ''' Returns and sets m_Private. The property name matches the column name rather than the field
    ''' name.
    ''' </summary>
    Public Property PrivateF() As Boolean
        Get
            Return m_Private
        End Get
        Set(ByVal value As Boolean)
            m_Private = value
        End Set
    End Property
    Public Property Status() As Integer
        Get
            Return m_Status
        End Get
        Set(ByVal value As Integer)
            m_Status = value
        End Set
    End Property
    ''' <summary>
    ''' Before any load this returns DateTime.MinValue. That makes it indistinguishable from a
    ''' stored date of 01/01/0001.
    ''' </summary>
    Public Property DateReg() As Date
        Get
            Return m_DateReg
        End Get
        Set(ByVal value As Date)
            m_DateReg = value
        End Set
    End Property
    ''' <summary>
    ''' The inactive date is kept apart from Status. Neither setter updates or checks the other.
    ''' </summary>
    Public Property InactiveDate() As Date
        Get
            Return m_InactiveDate
        End Get
        Set(ByVal value As Date)
            m_InactiveDate = value
        End Set
    End Property
    Public Property TuitionSel() As Integer
        Get
            Return m_TuitionSel
        End Get
        Set(ByVal value As Integer)
            m_TuitionSel = value
        End Set
    End Property
    ''' <summary>
    ''' A plain two-state flag. A nonzero numeric column loads as True, as described in
    ''' SetFromDataReader.
    ''' </summary>
    Public Property Gender() As Boolean
        Get
            Return m_Gender
        End Get
        Set(ByVal value As Boolean)
            m_Gender = value
        End Set
    End Property
    Public Property Discount() As Boolean
        Get
            Return m_Discount
        End Get
        Set(ByVal value As Boolean)
            m_Discount = value
        End Set
    End Property
    Public Property BirthDate() As Date
        Get
            Return m_BirthDate
        End Get
        Set(ByVal value As Date)
            m_BirthDate = value
        End Set
    End Property
    Public Property School() As String
        Get
            Return m_School
        End Get
        Set(ByVal value As String)
            m_School = value
        End Set
    End Property
    Public Property Grade() As String
        Get
            Return m_Grade
        End Get
        Set(ByVal value As String)
            m_Grade = value
        End Set
    End Property
    Public Property YearStarted() As String
        Get
            Return m_YearStarted
        End Get
        Set(ByVal value As String)
            m_YearStarted = value
        End Set
    End Property
    ''' <summary>
    ''' The property is a String over an Integer field, so both accessors convert. Getting a stored
    ''' 3 returns "3". Setting "4" stores 4, and "2.5" stores 2 under round-half-to-even. Setting
    ''' "abc" throws InvalidCastException, and the field keeps its previous value.
    ''' </summary>
    Public Property YearsAtSchool() As String
        Get
            Return m_YearsAtSchool
        End Get
        Set(ByVal value As String)
            m_YearsAtSchool = value
        End Set
    End Property
    Public Property AcctName() As String
        Get
            Return m_AcctName
        End Get
        Set(ByVal value As String)
            m_AcctName = value
        End Set
    End Property
    ''' <summary>
    ''' The class count and the monthly tuition below are stored separately. No tuition is computed
    ''' from the number of classes here.
    ''' </summary>
    Public Property NoClasses() As Integer
        Get
            Return m_NoClasses
        End Get
        Set(ByVal value As Integer)
            m_NoClasses = value
        End Set
    End Property
    ''' <summary>
    ''' The setter already takes a Single, so a Double passed in by a caller is narrowed before it
    ''' reaches the field, under the seven-digit limit noted in SetFromDataReader.
    ''' </summary>
    Public Property MTuition() As Single
        Get
            Return m_MTuition
        End Get
        Set(ByVal value As Single)
            m_MTuition = value
        End Set
    End Property
    Public Property ClassTime() As Integer
        Get
            Return m_ClassTime
        End Get
        Set(ByVal value As Integer)
            m_ClassTime = value
        End Set
    End Property
    ''' <summary>
    ''' The measurement properties accept any Single, including zero and negative values. Nothing
    ''' enforces a sensible range.
    ''' </summary>
    Public Property Bust() As Single
        Get
            Return m_Bust
        End Get
        Set(ByVal value As Single)
            m_Bust = value
        End Set
    End Property
    Public Property Hips() As Single
        Get
            Return m_Hips
        End Get
        Set(ByVal value As Single)
            m_Hips = value
        End Set
    End Property
    Public Property Waist() As Single
        Get
            Return m_Waist
        End Get
        Set(ByVal value As Single)
            m_Waist = value
        End Set
    End Property
    Public Property Inseam() As Single
        Get
            Return m_Inseam
        End Get
        Set(ByVal value As Single)
            m_Inseam = value
        End Set
    End Property
    Public Property Girth() As Single
        Get
            Return m_Girth
        End Get
        Set(ByVal value As Single)
            m_Girth = value
        End Set
    End Property
    Public Property DrName() As String
        Get
            Return m_DrName
        End Get
        Set(ByVal value As String)
            m_DrName = value
        End Set
    End Property
    Public Property DrPhone() As String
        Get
            Return m_DrPhone
        End Get
        Set(ByVal value As String)
            m_DrPhone = value
        End Set
    End Property
    Public Property Allergies() As String
        Get
            Return m_Allergies
        End Get
        Set(ByVal value As String)
            m_Allergies = value
        End Set
    End Property
    Public Property OtherMed() As String
        Get
            Return m_OtherMed
        End Get
        Set(ByVal value As String)
            m_OtherMed = value
        End Set
    End Property
    Public Property PicturePath() As String
        Get
            Return m_PicturePath
        End Get
        Set(ByVal value As String)
            m_PicturePath = value
        End Set
    End Property
    Public Property Notes() As String
        Get
            Return m_Notes
        End Get
        Set(ByVal value As String)
            m_Notes = value
        End Set
    End Property
    ''' <summary>
    ''' The text fee and the numeric StudentFeeAmount below are independent. A caller that changes
    ''' one has to update the other itself.
    ''' </summary>
    Public Property StudentFee() As String
        Get
            Return m_StudentFee
        End Get
        Set(ByVal value As String)
            m_StudentFee = value
        End Set
    End Property
    Public Property StudentFeeAmount() As Single
        Get
            Return m_StudentFeeAmount
        End Get
        Set(ByVal value As Single)
            m_StudentFeeAmount = value
        End Set
    End Property
    ''' <summary>
    ''' The count is only stored. Nothing in this class decrements it or compares it with
    ''' CardExpire.
    ''' </summary>
    Public Property CardUses() As Integer
        Get
            Return m_CardUses
        End Get
        Set(ByVal value As Integer)
            m_CardUses = value
        End Set
    End Property
    ''' <summary>
    ''' The expiry is not compared with the current date here. Whether a card has lapsed is left to
    ''' the caller.
    ''' </summary>
    Public Property CardExpire() As Date
        Get
            Return m_CardExpire
        End Get
        Set(ByVal value As Date)
            m_CardExpire = value
        End Set
    End Property
    Public Property CardClass1() As Integer
        Get
            Return m_CardClass1
        End Get
        Set(ByVal value As Integer)
            m_CardClass1 = value
        End Set
    End Property
    ''' <summary>
    ''' The second card class is a separate number from CardClass1. No ordering or uniqueness
    ''' between the two is enforced.
    ''' </summary>
    Public Property CardClass2() As Integer
        Get
            Return m_CardClass2
        End Get
        Set(ByVal value As Integer)
            m_CardClass2 = value
        End Set
    End Property
    Public Property OLReg() As Boolean
        Get
            Return m_OLReg
        End Get
        Set(ByVal value As Boolean)
            m_OLReg = value
        End Set
    End Property

End Class
