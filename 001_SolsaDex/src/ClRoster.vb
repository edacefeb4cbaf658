' Holds one roster row as typed fields. SetFromDataReader copies the reader's current row into the
' private fields, and the public properties then read or replace each value. The object keeps no
' reference to the reader, and nothing in this class writes changed values back.
Imports System.Data.OleDb

Public Class ClRoster

    Private m_SchID As Integer
    Private m_ClID As Integer
    Private m_StuID As Integer
    Private m_AcctID As Integer
    Private m_ClRID As Integer
    ''' <summary>
    ''' Tuition is a Decimal here, while ClassRec keeps its tuition as Single, so moving a value
    ''' between the two converts its type and can change trailing digits.
    ''' </summary>
    Private m_Tuition As Decimal
    Private m_Length As Integer
    Private m_Edit As Boolean
    Private m_Recital As Boolean
    Private m_Discount As Boolean
    Private m_DType As Boolean
    Private m_DAmount As Single

    ''' <summary>
    ''' Each column is fetched by name as Object and converted implicitly to its field's type, so
    ''' Read must already have returned True. A missing column raises IndexOutOfRangeException, and
    ''' a DBNull value raises InvalidCastException; either one leaves the earlier fields already
    ''' overwritten.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As OleDbDataReader)
        m_SchID = dr("SchID")
        m_ClID = dr("ClID")
        m_StuID = dr("StuID")
        m_AcctID = dr("AcctID")
        m_ClRID = dr("ClRID")
        m_Tuition = dr("Tuition")
        m_Length = dr("Length")
        m_Edit = dr("Edit")
        m_Recital = dr("Recital")
        m_Discount = dr("Discount")
        ' The DiscType column becomes a Boolean through implicit conversion, so a numeric 0 loads
        ' as False and any other number as True.
        m_DType = dr("DiscType")
        ' DiscAmount is narrowed to Single on load, so a Decimal or Double column value keeps only
        ' single precision.
        m_DAmount = dr("DiscAmount")
    End Sub

    ''' <summary>
    ''' Every property passes straight through to its field with no validation, so callers must keep
    ''' the values consistent.
    ''' </summary>
    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal value As Integer)
            m_SchID = value
        End Set
    End Property

    Public Property ClID() As Integer
        Get
            Return m_ClID
        End Get
        Set(ByVal value As Integer)
            m_ClID = value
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

    Public Property AcctID() As Integer
        Get
            Return m_AcctID
        End Get
        Set(ByVal value As Integer)
            m_AcctID = value
        End Set
    End Property

    Public Property ClRID() As Integer
        Get
            Return m_ClRID
        End Get
        Set(ByVal value As Integer)
            m_ClRID = value
        End Set
    End Property

    Public Property Tuition() As Decimal
        Get
            Return m_Tuition
        End Get
        Set(ByVal value As Decimal)
            m_Tuition = value
        End Set
    End Property

    Public Property Length() As Integer
        Get
            Return m_Length
        End Get
        Set(ByVal value As Integer)
            m_Length = value
        End Set
    End Property

    Public Property Edit() As Boolean
        Get
            Return m_Edit
        End Get
        Set(ByVal value As Boolean)
            m_Edit = value
        End Set
    End Property

    Public Property Recital() As Boolean
        Get
            Return m_Recital
        End Get
        Set(ByVal value As Boolean)
            m_Recital = value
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

    Public Property DType() As Boolean
        Get
            Return m_DType
        End Get
        Set(ByVal value As Boolean)
            m_DType = value
        End Set
    End Property

    Public Property DAmount() As Single
        Get
            Return m_DAmount
        End Get
        Set(ByVal value As Single)
            m_DAmount = value
        End Set
    End Property
End Class
