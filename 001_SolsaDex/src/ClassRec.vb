' Holds one class row from an OleDb query. SetFromDataReader fills every private field from the
' reader's current row, and the public properties expose each field for reading and replacing.
' Only the eight song and song-length columns are tested for DBNull and turned into empty strings.
' Every other column is converted directly, so a null in any of them stops the load with an
' exception. Nothing here writes changes back to the database.
Imports System.Data.OleDb

Public Class ClassRec

    ''' <summary>
    ''' Each field name matches the column read into it in SetFromDataReader, minus the m_ prefix.
    ''' The field's type decides which implicit conversion is applied to that column's value.
    ''' </summary>
    Private m_SchID As Integer
    Private m_ClID As Integer
    Private m_ClType As String
    Private m_ClLevel As String
    Private m_ClRoom As String
    Private m_ClDay As String
    Private m_ClTime As String
    Private m_ClStart As String
    Private m_ClStop As String
    Private m_ClLength As Integer
    Private m_ClCur As Integer
    Private m_ClMax As Integer
    Private m_ClWait As Integer
    Private m_ClInstructor As String
    Private m_ClDescription As String
    ''' <summary>
    ''' ClTuition is a Single, while ClRoster keeps tuition as Decimal, so copying between them
    ''' converts the type and can alter the last digits.
    ''' </summary>
    Private m_ClTuition As Single
    Private m_ClDayNo As Integer
    Private m_ClLAge As Integer
    Private m_ClUAge As Integer
    Private m_ClKey As String
    Private m_ClRequirements As String
    Private m_ClTchID As Integer
    Private m_ClAst1 As Integer
    Private m_ClAst2 As Integer
    Private m_ClAst3 As Integer
    Private m_ClAst4 As Integer
    Private m_Notes As String
    Private m_ClSong1 As String
    Private m_ClSong2 As String
    Private m_ClSong3 As String
    Private m_ClSong4 As String
    ''' <summary>
    ''' Song lengths are held as text, so whatever the column holds is carried through as a string
    ''' and never interpreted as a number here.
    ''' </summary>
    Private m_ClSLen1 As String
    Private m_ClSLen2 As String
    Private m_ClSLen3 As String
    Private m_ClSLen4 As String
    Private m_Recital As Boolean

    ''' <summary>
    ''' Columns are read in a fixed order from the reader's current row, so Read must have returned
    ''' True first. If a column name is absent from the result set, IndexOutOfRangeException stops
    ''' the load partway and leaves the earlier fields already overwritten.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As OleDbDataReader)
        ' Each assignment converts the Object value implicitly to its field's type. For example, a
        ' numeric 3 in ClCur becomes Integer 3, while a DBNull in any of these unguarded columns
        ' raises InvalidCastException.
        m_SchID = dr("SchID")
        m_ClID = dr("ClID")
        m_ClType = dr("ClType")
        m_ClLevel = dr("ClLevel")
        m_ClRoom = dr("ClRoom")
        m_ClDay = dr("ClDay")
        m_ClTime = dr("ClTime")
        m_ClStart = dr("ClStart")
        m_ClStop = dr("ClStop")
        m_ClLength = dr("ClLength")
        m_ClCur = dr("ClCur")
        m_ClMax = dr("ClMax")
        m_ClWait = dr("ClWait")
        m_ClInstructor = dr("ClInstructor")
        m_ClDescription = dr("ClDescription")
        m_ClTuition = dr("ClTuition")
        m_ClDayNo = dr("ClDayNo")
        m_ClLAge = dr("ClLAge")
        m_ClUAge = dr("ClUAge")
        m_ClKey = dr("ClKey")
        m_ClRequirements = dr("ClRequirements")
        m_ClTchID = dr("ClTchID")
        m_ClAst1 = dr("ClAst1")
        m_ClAst2 = dr("ClAst2")
        m_ClAst3 = dr("ClAst3")
        m_ClAst4 = dr("ClAst4")
        ' Notes is text, but unlike the song columns it has no DBNull check, so a row with no
        ' notes must hold an empty string rather than null or this line throws.
        m_Notes = dr("Notes")
        ' A null song is stored as an empty string, like the song-length slots below.
        If IsDBNull(dr("ClSong1")) Then
            m_ClSong1 = ""
        Else
            m_ClSong1 = dr("ClSong1")
        End If
        If IsDBNull(dr("ClSong2")) Then
            m_ClSong2 = ""
        Else
            m_ClSong2 = dr("ClSong2")
        End If
        If IsDBNull(dr("ClSong3")) Then
            m_ClSong3 = ""
        Else
            m_ClSong3 = dr("ClSong3")
        End If
        If IsDBNull(dr("ClSong4")) Then
            m_ClSong4 = ""
        Else
            m_ClSong4 = dr("ClSong4")
        End If
        ' Length slots follow the same rule as the songs, so a stored empty string and a null both
        ' read back as an empty string, and a consumer cannot tell them apart.
        If IsDBNull(dr("ClSLen1")) Then
            m_ClSLen1 = ""
        Else
            m_ClSLen1 = dr("ClSLen1")
        End If
        If IsDBNull(dr("ClSLen2")) Then
            m_ClSLen2 = ""
        Else
            m_ClSLen2 = dr("ClSLen2")
        End If
        If IsDBNull(dr("ClSLen3")) Then
            m_ClSLen3 = ""
        Else
            m_ClSLen3 = dr("ClSLen3")
        End If
        If IsDBNull(dr("ClSLen4")) Then
            m_ClSLen4 = ""
        Else
            m_ClSLen4 = dr("ClSLen4")
        End If
        ' Recital is read last and unguarded. Through Boolean conversion, a numeric column value
        ' of 0 loads as False and any nonzero value loads as True.
        m_Recital = dr("Recital")
    End Sub

    ''' <summary>
    ''' The properties are plain getters and setters with no range or consistency checks, so code
    ''' that assigns them is responsible for keeping the values valid.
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

    Public Property ClType() As String
        Get
            Return m_ClType
        End Get
        Set(ByVal value As String)
            m_ClType = value
        End Set
    End Property

    Public Property ClLevel() As String
        Get
            Return m_ClLevel
        End Get
        Set(ByVal value As String)
            m_ClLevel = value
        End Set
    End Property

    Public Property ClRoom() As String
        Get
            Return m_ClRoom
        End Get
        Set(ByVal value As String)
            m_ClRoom = value
        End Set
    End Property

    Public Property ClDay() As String
        Get
            Return m_ClDay
        End Get
        Set(ByVal value As String)
            m_ClDay = value
        End Set
    End Property

    Public Property ClTime() As String
        Get
            Return m_ClTime
        End Get
        Set(ByVal value As String)
            m_ClTime = value
        End Set
    End Property

    Public Property ClStart() As String
        Get
            Return m_ClStart
        End Get
        Set(ByVal value As String)
            m_ClStart = value
        End Set
    End Property

    Public Property ClStop() As String
        Get
            Return m_ClStop
        End Get
        Set(ByVal value As String)
            m_ClStop = value
        End Set
    End Property

    Public Property ClLength() As Integer
        Get
            Return m_ClLength
        End Get
        Set(ByVal value As Integer)
            m_ClLength = value
        End Set
    End Property

    Public Property ClCur() As Integer
        Get
            Return m_ClCur
        End Get
        Set(ByVal value As Integer)
            m_ClCur = value
        End Set
    End Property

    Public Property ClMax() As Integer
        Get
            Return m_ClMax
        End Get
        Set(ByVal value As Integer)
            m_ClMax = value
        End Set
    End Property

    Public Property ClWait() As Integer
        Get
            Return m_ClWait
        End Get
        Set(ByVal value As Integer)
            m_ClWait = value
        End Set
    End Property

    Public Property ClInstructor() As String
        Get
            Return m_ClInstructor
        End Get
        Set(ByVal value As String)
            m_ClInstructor = value
        End Set
    End Property

    Public Property ClDescription() As String
        Get
            Return m_ClDescription
        End Get
        Set(ByVal value As String)
            m_ClDescription = value
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts any Single, including negative values and zero, because nothing in this
    ''' class limits the range.
    ''' </summary>
    Public Property ClTuition() As Single
        Get
            Return m_ClTuition
        End Get
        Set(ByVal value As Single)
            m_ClTuition = value
        End Set
    End Property

    Public Property ClDayNo() As Integer
        Get
            Return m_ClDayNo
        End Get
        Set(ByVal value As Integer)
            m_ClDayNo = value
        End Set
    End Property

    ''' <summary>
    ''' ClLAge and ClUAge are independent integers, and neither setter compares them, so nothing
    ''' here enforces any ordering between them.
    ''' </summary>
    Public Property ClLAge() As Integer
        Get
            Return m_ClLAge
        End Get
        Set(ByVal value As Integer)
            m_ClLAge = value
        End Set
    End Property

    Public Property ClUAge() As Integer
        Get
            Return m_ClUAge
        End Get
        Set(ByVal value As Integer)
            m_ClUAge = value
        End Set
    End Property

    Public Property ClKey() As String
        Get
            Return m_ClKey
        End Get
        Set(ByVal value As String)
            m_ClKey = value
        End Set
    End Property

    Public Property ClRequirements() As String
        Get
            Return m_ClRequirements
        End Get
        Set(ByVal value As String)
            m_ClRequirements = value
        End Set
    End Property

    Public Property ClTchID() As Integer
        Get
            Return m_ClTchID
        End Get
        Set(ByVal value As Integer)
            m_ClTchID = value
        End Set
    End Property

    ''' <summary>
    ''' The four ClAst fields are separate integers loaded from separate columns, and no code here
    ''' relates them to ClTchID or to one another.
    ''' </summary>
    Public Property ClAst1() As Integer
        Get
            Return m_ClAst1
        End Get
        Set(ByVal value As Integer)
            m_ClAst1 = value
        End Set
    End Property

    Public Property ClAst2() As Integer
        Get
            Return m_ClAst2
        End Get
        Set(ByVal value As Integer)
            m_ClAst2 = value
        End Set
    End Property

    Public Property ClAst3() As Integer
        Get
            Return m_ClAst3
        End Get
        Set(ByVal value As Integer)
            m_ClAst3 = value
        End Set
    End Property

    Public Property ClAst4() As Integer
        Get
            Return m_ClAst4
        End Get
        Set(ByVal value As Integer)
            m_ClAst4 = value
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
    ''' The song setters do not reapply the empty-string rule used during loading, so assigning
    ''' Nothing leaves the field Nothing and later readers must handle both cases.
    ''' </summary>
    Public Property ClSong1() As String
        Get
            Return m_ClSong1
        End Get
        Set(ByVal value As String)
            m_ClSong1 = value
        End Set
    End Property

    Public Property ClSong2() As String
        Get
            Return m_ClSong2
        End Get
        Set(ByVal value As String)
            m_ClSong2 = value
        End Set
    End Property

    Public Property ClSong3() As String
        Get
            Return m_ClSong3
        End Get
        Set(ByVal value As String)
            m_ClSong3 = value
        End Set
    End Property

    Public Property ClSong4() As String
        Get
            Return m_ClSong4
        End Get
        Set(ByVal value As String)
            m_ClSong4 = value
        End Set
    End Property

    Public Property ClSLen1() As String
        Get
            Return m_ClSLen1
        End Get
        Set(ByVal value As String)
            m_ClSLen1 = value
        End Set
    End Property

    Public Property ClSLen2() As String
        Get
            Return m_ClSLen2
        End Get
        Set(ByVal value As String)
            m_ClSLen2 = value
        End Set
    End Property

    Public Property ClSLen3() As String
        Get
            Return m_ClSLen3
        End Get
        Set(ByVal value As String)
            m_ClSLen3 = value
        End Set
    End Property

    Public Property ClSLen4() As String
        Get
            Return m_ClSLen4
        End Get
        Set(ByVal value As String)
            m_ClSLen4 = value
        End Set
    End Property

    ''' <summary>
    ''' This Recital flag belongs to the class record and is separate from the Recital flag on
    ''' ClRoster, and no code in these classes keeps the two in step.
    ''' </summary>
    Public Property Recital() As Boolean
        Get
            Return m_Recital
        End Get
        Set(ByVal value As Boolean)
            m_Recital = value
        End Set
    End Property
End Class
