''' <summary>
''' Holds one computer's settings record, filled from the current row of an OLE DB data reader by
''' SetFromDataReader and then read or changed through plain properties that store values without
''' any checks.
''' </summary>
Public Class Computer
    Private m_CName As String
    Private m_AcctLinkPath As String
    Private m_Receipt80 As Boolean
    Private m_ScreenSize As Single
    Private m_ReceiptPtr As String
    Private m_ReceiptCopies As Integer
    Private m_TearBar As Boolean


    ''' <summary>
    ''' The caller must first move the reader onto a row with Read. Each column is looked up by name
    ''' and converted implicitly to its field's type, so a missing column throws
    ''' IndexOutOfRangeException and a DBNull value throws InvalidCastException.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As System.Data.OleDb.OleDbDataReader)
        m_CName = dr.Item("CName")

        m_AcctLinkPath = dr.Item("AcctLinkPath")
        m_Receipt80 = dr.Item("Receipt80")
        ' The column's value is narrowed to Single, so a Double with more precision loses digits.
        m_ScreenSize = dr.Item("ScreenSize")
        m_ReceiptPtr = dr.Item("ReceiptPtr")
        m_ReceiptCopies = dr.Item("ReceiptCopies")
        m_TearBar = dr.Item("TearBar")

    End Sub
    Public Property CName() As String
        Get
            Return m_CName
        End Get
        Set(ByVal value As String)
            m_CName = value
        End Set
    End Property

    Public Property AcctLinkPath() As String
        Get
            Return m_AcctLinkPath
        End Get
        Set(ByVal value As String)
            m_AcctLinkPath = value
        End Set
    End Property
    Public Property Receipt80() As Boolean
        Get
            Return m_Receipt80
        End Get
        Set(ByVal value As Boolean)
            m_Receipt80 = value
        End Set
    End Property
    Public Property ScreenSize() As Single
        Get
            Return m_ScreenSize
        End Get
        Set(ByVal value As Single)
            m_ScreenSize = value
        End Set
    End Property
    Public Property ReceiptPtr() As String
        Get
            Return m_ReceiptPtr
        End Get
        Set(ByVal value As String)
            m_ReceiptPtr = value
        End Set
    End Property
    ''' <summary>
    ''' The setter accepts any Integer, including zero or a negative count.
    ''' </summary>
    Public Property ReceiptCopies() As Integer
        Get
            Return m_ReceiptCopies
        End Get
        Set(ByVal value As Integer)
            m_ReceiptCopies = value
        End Set
    End Property
    Public Property TearBar() As Boolean
        Get
            Return m_TearBar
        End Get
        Set(ByVal value As Boolean)
            m_TearBar = value
        End Set
    End Property


End Class
