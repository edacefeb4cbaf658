''' <summary>
''' Holds one row of the ChgCode table in private fields exposed as read-write properties.
''' SetFromDataReader fills every field from a reader's current row, and callers then read or change
''' the values through the properties.
''' </summary>
Public Class ChgCode

#Region "data fields"
    Private m_SchId As Integer
    Private m_ChgID As Integer
    Private m_GLNo As String
    Private m_ChgDesc As String
    Private m_Kind As Char
    Private m_Amount As Single
    Private m_Tax As Integer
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

    Public Property ChgID() As Integer
        Get
            ChgID = m_ChgID
        End Get
        Set(ByVal Value As Integer)
            m_ChgID = Value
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

    Public Property ChgDesc() As String
        Get
            ChgDesc = m_ChgDesc
        End Get
        Set(ByVal Value As String)
            m_ChgDesc = Value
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

    Public Property Amount() As Single
        Get
            Amount = m_Amount
        End Get
        Set(ByVal Value As Single)
            m_Amount = Value
        End Set
    End Property

    Public Property Tax() As Integer
        Get
            Tax = m_Tax
        End Get
        Set(ByVal Value As Integer)
            m_Tax = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Reads the row the reader is already positioned on, so the caller must call Read first and
    ''' close the reader afterwards. Each column is converted implicitly, so a DBNull in any column
    ''' throws instead of leaving a default.
    ''' </summary>
    Public Sub SetFromDataReader(ByRef dr As System.Data.OleDb.OleDbDataReader)
        m_SchId = dr.Item("SchID")
        m_ChgID = dr.Item("ChgID")
        m_GLNo = dr.Item("GLNo")
        m_ChgDesc = dr.Item("ChgDesc")
        ' The late-bound conversion to Char keeps only the first character of the column's text,
        ' so "AB" becomes "A".
        m_Kind = dr.Item("Kind")
        m_Amount = dr.Item("Amount")
        m_Tax = dr.Item("Tax")
    End Sub

End Class
