''' <summary>
''' One purchase-order report row. Which fields hold data from the record depends on Type. A Type 1
''' row fills every field. A Type 2 row blanks the costume and student fields except CatalogNo. Any
''' other Type keeps the costume fields but blanks the student fields.
''' </summary>
Public Class POReport

    ' properties
#Region "Class properties"


    Private m_SchID As Integer
    ''' <summary>
    ''' 1 and 2 are the only values SetFromDataReader treats specially. Per its comments, 1 is a
    ''' student's costume record and 2 is a Special or PTA order.
    ''' </summary>
    Private m_Type As Integer
    Private m_VID As Integer
    Private m_VName As String
    Private m_CostID As Integer
    Private m_CostumeName As String
    Private m_CatalogNo As String
    Private m_Color As String
    Private m_PageNo As String
    Private m_SizeTblNo As Integer
    Private m_StuID As Integer
    Private m_AcctID As Integer
    Private m_StudentName As String
    Private m_Female As Boolean
    Private m_Bust As Single
    Private m_Waist As Single
    Private m_Hips As Single
    Private m_Inseam As Single
    Private m_Girth As Single
    Private m_Size As String
    Private m_SizeIdx As Integer
    Private m_Cost As Decimal
    Private m_Price As Decimal
    Private m_PricePosted As Decimal
    Private m_Post As Boolean
    Private m_Quantity As Integer
    Private m_EditClear As Integer
    Private m_Ordered As Integer
    ''' <summary>
    ''' SetFromDataReader always sets this field. A null DateAdded column gives today's date.
    ''' </summary>
    Private m_DateAdded As Date
    Private m_ClID As Integer
    Private m_ClassName As String
    Private m_Paid As Boolean

#End Region

    ''' <summary>
    ''' The reader must already be positioned on a row. Only DateAdded is checked for DBNull. Every
    ''' other column read on the path taken must exist and be non-null, or the lookup or conversion
    ''' throws. Columns that a branch skips are never touched, so they may be absent or null.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As OleDb.OleDbDataReader)
        ' Sets properties from the values in the datareader passed in.
        ' If the datareader passed in is empty or if the SchoolYear isn't set
        ' in the datareader, then this operation will throw an exception.

        ' School Year
        m_SchID = dr("SchId")
        ' Type
        m_Type = dr("Type")
        ' VID
        m_VID = dr("VID")
        ' VName
        m_VName = dr("VName")

        ' Female
        m_Female = dr("Female")
        ' Post
        m_Post = dr("Post")
        ' Ordered
        m_Ordered = dr("Ordered")
        ' Date Added
        If IsDBNull(dr("DateAdded")) Then
            ' Now.Date keeps the date and sets the time part to midnight.
            m_DateAdded = Now.Date
        Else
            m_DateAdded = dr("DateAdded")
        End If

        ' m_Type must be read before this point because both branches below depend on it. A Type 2
        ' row goes through this branch and also through the Type <> 1 branch below. So it ends
        ' with every costume and student field except CatalogNo at its default.
        If m_Type = 2 Then
            ' If the record is a Special/PTA order, assign zeros, 
            ' because Special and PTA items have only catalog numbers.
            m_CostID = 0
            ' The blank text defaults are a single space, not an empty string. A test for an empty
            ' string will not treat these rows as blank.
            m_CostumeName = " "
            m_Color = " "
            m_PageNo = " "
            m_SizeTblNo = 0
            m_Quantity = 0
        Else
            ' CostID
            m_CostID = dr("CostID")
            ' CostumeName
            m_CostumeName = dr("CostumeName")
            ' Color
            m_Color = dr("Color")
            ' PageNo
            m_PageNo = dr("PageNo")
            ' SizeTblNo
            m_SizeTblNo = dr("SizeTblNo")
            ' Quantity
            m_Quantity = dr("Quantity")
        End If

        ' Any Type other than 1, including 2, lands here. The student, class, measurement and
        ' money fields get defaults. A sum of Cost or Price over all rows therefore adds zero for
        ' these rows.
        If m_Type <> 1 Then
            ' If the Type is NOT 1 (Costume)
            If m_Type = 2 Then
                ' Special and PTA items are identified by their catalog numbers.
                m_CatalogNo = dr("CatalogNo")
            Else
                m_CatalogNo = " "
            End If
            ' StuID
            m_StuID = 0
            ' AcctID
            m_AcctID = 0
            ' StudentName
            m_StudentName = " "
            ' Measurements, Size, Prices, StuID
            m_Bust = 0
            m_Waist = 0
            m_Hips = 0
            m_Inseam = 0
            m_Girth = 0
            ' "NoSiz" is the text marker for a row with no size, while SizeIdx uses zero.
            m_Size = "NoSiz"
            m_SizeIdx = 0
            m_Cost = 0
            m_Price = 0
            m_PricePosted = 0
            m_EditClear = 0
            m_ClID = 0
            m_ClassName = " "
            ' The integer 0 converts to False here.
            m_Paid = 0
        Else
            ' If record is a student's Costume record (Type = 1)
            ' CatalogNo
            m_CatalogNo = dr("CatalogNo")
            ' StuID
            m_StuID = dr("StuID")
            ' AcctID
            m_AcctID = dr("AcctID")
            ' StudentName
            m_StudentName = dr("StudentName")
            ' Measurements, Size, Prices, StuID
            m_Bust = dr("Bust")
            m_Waist = dr("Waist")
            m_Hips = dr("Hips")
            m_Inseam = dr("Inseam")
            m_Girth = dr("Girth")
            m_Size = dr("Size")
            m_SizeIdx = dr("SizeIdx")
            m_Cost = dr("Cost")
            m_Price = dr("Price")
            m_PricePosted = dr("PricePosted")
            m_EditClear = dr("EditClear")
            m_ClID = dr("ClID")
            m_ClassName = dr("ClassName")
            m_Paid = dr("Paid")
        End If

    End Sub

#Region " Public Properties "
    ' School Year
    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal Value As Integer)
            m_SchID = Value
        End Set
    End Property

    ' Type
    Public Property Type() As Integer
        Get
            Return m_Type
        End Get
        Set(ByVal Value As Integer)
            ' Changing Type after loading does not re-read or re-blank any field. The type rules
            ' are applied only inside SetFromDataReader.
            m_Type = Value
        End Set
    End Property

    ' VID
    Public Property VID() As Integer
        Get
            Return m_VID
        End Get
        Set(ByVal Value As Integer)
            m_VID = Value
        End Set
    End Property

    ' Vendor Name
    Public Property VName() As String
        Get
            Return m_VName
        End Get
        Set(ByVal Value As String)
            m_VName = Value
        End Set
    End Property

    ' CostID
    Public Property CostID() As Integer
        Get
            Return m_CostID
        End Get
        Set(ByVal Value As Integer)
            m_CostID = Value
        End Set
    End Property

    ' Costume Name
    Public Property CostumeName() As String
        Get
            Return m_CostumeName
        End Get
        Set(ByVal Value As String)
            m_CostumeName = Value
        End Set
    End Property

    ' Catalog Number
    Public Property CatalogNo() As String
        Get
            Return m_CatalogNo
        End Get
        Set(ByVal Value As String)
            m_CatalogNo = Value
        End Set
    End Property

    ' Color
    Public Property Color() As String
        Get
            Return m_Color
        End Get
        Set(ByVal Value As String)
            m_Color = Value
        End Set
    End Property

    ' Page No
    Public Property PageNo() As String
        Get
            Return m_PageNo
        End Get
        Set(ByVal Value As String)
            m_PageNo = Value
        End Set
    End Property

    ' Size Table No
    Public Property SizeTblNo() As Integer
        Get
            Return m_SizeTblNo
        End Get
        Set(ByVal Value As Integer)
            m_SizeTblNo = Value
        End Set
    End Property

    ' Student ID
    Public Property StuID() As Integer
        Get
            Return m_StuID
        End Get
        Set(ByVal Value As Integer)
            m_StuID = Value
        End Set
    End Property


    ' Account ID , AcctID
    Public Property AcctID() As Integer
        Get
            Return m_AcctID
        End Get
        Set(ByVal Value As Integer)
            m_AcctID = Value
        End Set
    End Property

    ' Student Name
    Public Property StudentName() As String
        Get
            Return m_StudentName
        End Get
        Set(ByVal Value As String)
            m_StudentName = Value
        End Set
    End Property

    ' Female
    Public Property Female() As Boolean
        Get
            Return m_Female
        End Get
        Set(ByVal Value As Boolean)
            m_Female = Value
        End Set
    End Property

    ' Bust
    Public Property Bust() As Single
        Get
            Return m_Bust
        End Get
        Set(ByVal Value As Single)
            m_Bust = Value
        End Set
    End Property

    ' Waist
    Public Property Waist() As Single
        Get
            Return m_Waist
        End Get
        Set(ByVal Value As Single)
            m_Waist = Value
        End Set
    End Property

    ' Hips
    Public Property Hips() As Single
        Get
            Return m_Hips
        End Get
        Set(ByVal Value As Single)
            m_Hips = Value
        End Set
    End Property

    ' Inseam
    Public Property Inseam() As Single
        Get
            Return m_Inseam
        End Get
        Set(ByVal Value As Single)
            m_Inseam = Value
        End Set
    End Property

    ' Girth
    Public Property Girth() As Single
        Get
            Return m_Girth
        End Get
        Set(ByVal Value As Single)
            m_Girth = Value
        End Set
    End Property

    ' Size
    Public Property Size() As String
        Get
            Return m_Size
        End Get
        Set(ByVal Value As String)
            ' No check is made here. A non-costume row loaded from the reader holds "NoSiz" rather
            ' than a blank.
            m_Size = Value
        End Set
    End Property

    ' SizeIdx
    Public Property SizeIdx() As Integer
        Get
            Return m_SizeIdx
        End Get
        Set(ByVal Value As Integer)
            m_SizeIdx = Value
        End Set
    End Property

    ' Cost
    Public Property Cost() As Decimal
        Get
            Return m_Cost
        End Get
        Set(ByVal Value As Decimal)
            m_Cost = Value
        End Set
    End Property

    ' Price
    Public Property Price() As Decimal
        Get
            Return m_Price
        End Get
        Set(ByVal Value As Decimal)
            m_Price = Value
        End Set
    End Property

    ' PricePosted
    Public Property PricePosted() As Decimal
        Get
            Return m_PricePosted
        End Get
        Set(ByVal Value As Decimal)
            m_PricePosted = Value
        End Set
    End Property

    ' Post
    Public Property Post() As Boolean
        Get
            Return m_Post
        End Get
        Set(ByVal Value As Boolean)
            m_Post = Value
        End Set
    End Property

    ' Quantity
    Public Property Quantity() As Integer
        Get
            Return m_Quantity
        End Get
        Set(ByVal Value As Integer)
            m_Quantity = Value
        End Set
    End Property
    ' Ordered
    Public Property Ordered() As Integer
        Get
            Return m_Ordered
        End Get
        Set(ByVal Value As Integer)
            m_Ordered = Value
        End Set
    End Property

    ' Edited or Cleared
    Public Property EditClear() As Integer
        Get
            Return m_EditClear
        End Get
        Set(ByVal Value As Integer)
            m_EditClear = Value
        End Set
    End Property

    ' Date Added
    Public Property DateAdded() As Date
        Get
            Return m_DateAdded
        End Get
        Set(ByVal Value As Date)
            m_DateAdded = Value
        End Set
    End Property

    ' Class ID
    Public Property ClID() As Integer
        Get
            Return m_ClID
        End Get
        Set(ByVal Value As Integer)
            m_ClID = Value
        End Set
    End Property
    ' Class Name
    Public Property ClassName() As String
        Get
            Return m_ClassName
        End Get
        Set(ByVal Value As String)
            m_ClassName = Value
        End Set
    End Property
    ' Paid
    Public Property Paid() As Boolean
        Get
            Return m_Paid
        End Get
        Set(ByVal Value As Boolean)
            m_Paid = Value
        End Set
    End Property


#End Region

End Class
