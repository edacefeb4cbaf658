''' <summary>
''' Holds one settings row keyed by SchID: an AVS check flag and four identifier strings.
''' SetFromDataReader takes an unread reader, copies its first row into the fields and closes the
''' reader. The object is therefore filled once from a query and then read through its properties.
''' </summary>
Public Class EVOSnap
#Region "data fields"
    Private m_SchID As Integer
    Private m_CheckAVS As Boolean
    Private m_identityToken As String
    Private m_applicationProfileId As String
    Private m_serviceId As String
    Private m_merchantProfileId As String
#End Region

#Region "properties"

    Public Property SchID() As Integer
        Get
            SchID = m_SchID
        End Get
        Set(ByVal Value As Integer)
            m_SchID = Value
        End Set
    End Property

    Public Property CheckAVS() As Boolean
        Get
            CheckAVS = m_CheckAVS
        End Get
        Set(ByVal Value As Boolean)
            m_CheckAVS = Value
        End Set
    End Property

    Public Property identityToken() As String
        Get
            identityToken = m_identityToken
        End Get
        Set(ByVal Value As String)
            m_identityToken = Value
        End Set
    End Property

    Public Property applicationProfileId() As String
        Get
            applicationProfileId = m_applicationProfileId
        End Get
        Set(ByVal Value As String)
            m_applicationProfileId = Value
        End Set
    End Property

    Public Property serviceId() As String
        Get
            serviceId = m_serviceId
        End Get
        Set(ByVal Value As String)
            m_serviceId = Value
        End Set
    End Property

    Public Property merchantProfileId() As String
        Get
            merchantProfileId = m_merchantProfileId
        End Get
        Set(ByVal Value As String)
            m_merchantProfileId = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Unlike ChgCode and Trans, this method advances the reader itself. Pass a reader on which
    ''' Read has not been called, because a reader already on a row would have that row skipped.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As System.Data.OleDb.OleDbDataReader)

        ' With no row, the fields keep their previous values (0, False or Nothing on a new
        ' object), and the caller gets no signal of it.
        If dr.Read() Then

        m_SchID = dr.Item("SchID")
        m_CheckAVS = dr.Item("CheckAVS")
        m_identityToken = dr.Item("identityToken")
        m_applicationProfileId = dr.Item("applicationProfileId")
        m_serviceId = dr.Item("serviceId")
        m_merchantProfileId = dr.Item("merchantProfileId")
        End If

        ' The reader is closed on both paths, so the caller must not use it afterwards.
        dr.Close()

    End Sub

End Class
