''' <summary>
''' Holds one transaction row: dates, amounts, two tax amounts, status codes, card fields and
''' point-of-sale links. SetFromDataReader copies the reader's current row into the private fields,
''' substituting fixed values for three nullable columns. The properties then give read-write access
''' to each field.
''' </summary>
Public Class Trans

#Region "data fields"
    Private m_SchId As Integer
    Private m_TID As Integer
    Private m_AcctID As Integer
    Private m_TDate As Date
    Private m_TDesc As String
    Private m_GLNo As String
    Private m_ChkNo As String
    Private m_Amount As Decimal
    Private m_Balance As Decimal
    Private m_STax1 As Decimal
    Private m_STax2 As Decimal
    Private m_Status As Char
    Private m_Type As Char
    Private m_Kind As Char
    Private m_CCard As String
    Private m_CCDate As String
    Private m_CCAuth As String
    ''' <summary>
    ''' m_CCRecNo is a String while the CCRecNo property is Integer, so every get and set passes
    ''' through VB's string-to-number conversion.
    ''' </summary>
    Private m_CCRecNo As String
    Private m_POSTrans As Boolean
    Private m_POSInv As Integer
    Private m_Closed As Boolean

    ''' <summary>
    ''' Filled with "." rather than Nothing when the column is null, so readers of EVOTransID get a
    ''' string instead of Nothing after SetFromDataReader.
    ''' </summary>
    Private m_EVOTransID As String


#End Region

#Region "properties"
    Public Property SchID() As Integer
        Get
            SchID = m_SchId
        End Get
        Set(ByVal Value As Integer)
            m_SchId = Value
        End Set
    End Property

    Public Property TID() As Integer
        Get
            TID = m_TID
        End Get
        Set(ByVal Value As Integer)
            m_TID = Value
        End Set
    End Property

    Public Property AcctID() As Integer
        Get
            AcctID = m_AcctID
        End Get
        Set(ByVal Value As Integer)
            m_AcctID = Value
        End Set
    End Property

    Public Property TDate() As Date
        Get
            TDate = m_TDate
        End Get
        Set(ByVal Value As Date)
            m_TDate = Value
        End Set
    End Property

    Public Property TDesc() As String
        Get
            TDesc = m_TDesc
        End Get
        Set(ByVal Value As String)
            m_TDesc = Value
        End Set
    End Property

    Public Property GLNo() As String
        Get
            GLNo = m_GLNo
        End Get
        Set(ByVal Value As String)
            m_GLNo = Value
        End Set
    End Property

    Public Property ChkNo() As String
        Get
            ChkNo = m_ChkNo
        End Get
        Set(ByVal Value As String)
            m_ChkNo = Value
        End Set
    End Property

    Public Property Amount() As Decimal
        Get
            Amount = m_Amount
        End Get
        Set(ByVal Value As Decimal)
            m_Amount = Value
        End Set
    End Property

    Public Property Balance() As Decimal
        Get
            Balance = m_Balance
        End Get
        Set(ByVal Value As Decimal)
            m_Balance = Value
        End Set
    End Property

    Public Property STax1() As Decimal
        Get
            STax1 = m_STax1
        End Get
        Set(ByVal Value As Decimal)
            m_STax1 = Value
        End Set
    End Property

    Public Property STax2() As Decimal
        Get
            STax2 = m_STax2
        End Get
        Set(ByVal Value As Decimal)
            m_STax2 = Value
        End Set
    End Property

    Public Property Status() As Char
        Get
            Status = m_Status
        End Get
        Set(ByVal Value As Char)
            m_Status = Value
        End Set
    End Property

    ''' <summary>
    ''' The brackets let the reserved word Type serve as the property name, while callers can still
    ''' write obj.Type after the dot.
    ''' </summary>
    Public Property [Type]() As Char
        Get
            [Type] = m_Type
        End Get
        Set(ByVal Value As Char)
            m_Type = Value
        End Set
    End Property

    Public Property Kind() As Char
        Get
            Kind = m_Kind
        End Get
        Set(ByVal Value As Char)
            m_Kind = Value
        End Set
    End Property

    Public Property CCard() As String
        Get
            CCard = m_CCard
        End Get
        Set(ByVal Value As String)
            m_CCard = Value
        End Set
    End Property

    Public Property CCDate() As String
        Get
            CCDate = m_CCDate
        End Get
        Set(ByVal Value As String)
            m_CCDate = Value
        End Set
    End Property

    Public Property CCAuth() As String
        Get
            CCAuth = m_CCAuth
        End Get
        Set(ByVal Value As String)
            m_CCAuth = Value
        End Set
    End Property

    ''' <summary>
    ''' The getter converts the stored text to Integer, so "1042" gives 1042, while non-numeric text
    ''' such as "" raises InvalidCastException. The setter stores the number's text, so 7 becomes
    ''' "7".
    ''' </summary>
    Public Property CCRecNo() As Integer
        Get
            CCRecNo = m_CCRecNo
        End Get
        Set(ByVal Value As Integer)
            m_CCRecNo = Value
        End Set
    End Property

    Public Property POSTrans() As Boolean
        Get
            POSTrans = m_POSTrans
        End Get
        Set(ByVal Value As Boolean)
            m_POSTrans = Value
        End Set
    End Property

    Public Property POSInv() As Integer
        Get
            POSInv = m_POSInv
        End Get
        Set(ByVal Value As Integer)
            m_POSInv = Value
        End Set
    End Property

    Public Property Closed() As Boolean
        Get
            Closed = m_Closed
        End Get
        Set(ByVal Value As Boolean)
            m_Closed = Value
        End Set
    End Property

    Public Property EVOTransID() As String
        Get
            EVOTransID = m_EVOTransID
        End Get
        Set(ByVal Value As String)
            m_EVOTransID = Value
        End Set
    End Property
#End Region


    ''' <summary>
    ''' Expects the reader to be positioned on a row already, with the caller calling Read
    ''' beforehand and closing the reader afterwards. Every column other than ChkNo, CCRecNo and
    ''' EVOTransID is converted without a null check. A DBNull in any of them throws
    ''' InvalidCastException and leaves the object partly filled, with the fields before that column
    ''' already overwritten.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As System.Data.OleDb.OleDbDataReader)
        m_SchId = dr.Item("SchID")
        m_TID = dr.Item("TID")
        m_AcctID = dr.Item("AcctID")
        m_TDate = dr.Item("TDate")
        m_TDesc = dr.Item("TDesc")
        m_GLNo = dr.Item("GLNo")
        ' A null check number becomes "", so ChkNo can be compared or printed without testing for
        ' null.
        If IsDBNull(dr.Item("ChkNo")) Then
            m_ChkNo = ""
        Else
            m_ChkNo = dr.Item("ChkNo")
        End If
        m_Amount = dr.Item("Amount")
        m_Balance = dr.Item("Balance")
        m_STax1 = dr.Item("STax1")
        m_STax2 = dr.Item("STax2")
        ' Status, Type and Kind are Char fields, so each conversion keeps only the first character
        ' of the column's text.
        m_Status = dr.Item("Status")
        m_Type = dr.Item("Type")
        m_Kind = dr.Item("Kind")
        m_CCard = dr.Item("CCard")
        m_CCDate = dr.Item("CCDate")
        m_CCAuth = dr.Item("CCAuth")
        ' A null CCRecNo becomes 0, which the string field holds as "0", so the property then
        ' returns 0.
        If IsDBNull(dr.Item("CCRecNo")) Then
            m_CCRecNo = 0
        Else
            m_CCRecNo = dr.Item("CCRecNo")
        End If
        ' If the column arrives as a number, the Boolean conversion turns any non-zero value into
        ' True and 0 into False. The same holds for Closed.
        m_POSTrans = dr.Item("POSTrans")
        m_POSInv = dr.Item("POSInv")
        m_Closed = dr.Item("Closed")
        If IsDBNull(dr.Item("EVOTransID")) Then
            m_EVOTransID = "."
        Else
            m_EVOTransID = dr.Item("EVOTransID")
        End If

    End Sub

End Class
