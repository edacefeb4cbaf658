''' <summary>
''' Holds one costume record: its catalog details, its vendor, and seven numbered tiers, each made
''' of a maximum size, a cost and a price. SetFromDataReader fills every field in one pass from the
''' current row of an OLE DB reader, matching columns by name. The public properties then read or
''' overwrite single fields. Until either runs, number fields stay 0, Booleans False and strings
''' Nothing, so a caller that reads properties before loading a row gets those defaults.
''' </summary>
Public Class Costumes

    ' school year
    Private m_SchID As Integer
    Private m_CostID As Integer
    Private m_CostumeName As String
    ''' <summary>
    ''' Text fields such as this one take the column value directly; a DBNull in the column cannot
    ''' convert to String and stops the load with an exception.
    ''' </summary>
    Private m_CatalogNo As String
    Private m_Color As String
    Private m_PageNo As String
    Private m_SizeTblNo As Integer
    Private m_CostumeFor As Integer
    Private m_Quantity As Integer
    ''' <summary>
    ''' A numeric column converts to True for any non-zero value and to False for 0.
    ''' </summary>
    Private m_AllowDuplicate As Boolean
    Private m_VID As Integer
    Private m_VName As String
    ''' <summary>
    ''' MaxSize1 to MaxSize4, Cost1 to Cost4 and Price1 to Price4 make up four of the seven parallel
    ''' tiers; the same index in the three groups belongs together, and tiers 5 to 7 are declared
    ''' further down.
    ''' </summary>
    Private m_MaxSize1 As Integer
    Private m_MaxSize2 As Integer
    Private m_MaxSize3 As Integer
    Private m_MaxSize4 As Integer
    Private m_Cost1 As Decimal
    Private m_Cost2 As Decimal
    Private m_Cost3 As Decimal
    Private m_Cost4 As Decimal
    Private m_Price1 As Decimal
    Private m_Price2 As Decimal
    Private m_Price3 As Decimal
    Private m_Price4 As Decimal
    ''' <summary>
    ''' Tiers 5 to 7 follow the same pattern as tiers 1 to 4; SetFromDataReader loads all seven, so
    ''' a row without these columns fails the whole load.
    ''' </summary>
    Private m_MaxSize5 As Integer
    Private m_MaxSize6 As Integer
    Private m_MaxSize7 As Integer
    Private m_Cost5 As Decimal
    Private m_Cost6 As Decimal
    Private m_Cost7 As Decimal
    Private m_Price5 As Decimal
    Private m_Price6 As Decimal
    Private m_Price7 As Decimal


    ''' <summary>
    ''' Copies the current row into every field, reading each column by name. The reader must
    ''' already be on a row (Read returned True). A column missing from the query, or one holding
    ''' DBNull, raises an exception. Because fields are set one after another, the fields read
    ''' before the failing column keep their new values and the rest keep their old ones.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As OleDb.OleDbDataReader)
        ' Sets properties from the values in the datareader passed in.
        ' If the datareader passed in is empty or if the SchoolYear isn't set
        ' in the datareader, then this operation will throw an exception.

        ' SchoolYear
        m_SchID = dr("SchId")
        ' CostID
        m_CostID = dr("CostID")
        ' CostumeName
        m_CostumeName = dr("CostumeName")
        ' CatalogNo
        m_CatalogNo = dr("CatalogNo")
        ' Color
        m_Color = dr("Color")
        ' PageNo
        m_PageNo = dr("PageNo")
        ' SizeTblNo
        m_SizeTblNo = dr("SizeTblNo")
        ' CostumeFor
        m_CostumeFor = dr("CostumeFor")
        ' Quantity
        m_Quantity = dr("Quantity")
        ' Allow Duplicate for this Costume
        m_AllowDuplicate = dr("AllowDuplicate")
        ' VID
        m_VID = dr("VID")
        ' VName
        m_VName = dr("VName")

        ' Prices
        m_MaxSize1 = dr("MaxSize1")
        ' Conversion to Integer rounds a fractional value to the nearest even number, so a MaxSize
        ' column value of 12.5 is stored as 12 and 13.5 as 14.
        m_MaxSize2 = dr("MaxSize2")
        m_MaxSize3 = dr("MaxSize3")
        m_MaxSize4 = dr("MaxSize4")
        ' Cost and price columns are converted to Decimal as they are read, so a numeric column of
        ' another type is accepted as long as its value fits.
        m_Cost1 = dr("Cost1")
        m_Cost2 = dr("Cost2")
        m_Cost3 = dr("Cost3")
        m_Cost4 = dr("Cost4")
        m_Price1 = dr("Price1")
        m_Price2 = dr("Price2")
        m_Price3 = dr("Price3")
        m_Price4 = dr("Price4")
        ' Columns are read by name in this order rather than in column order; that works with a
        ' default reader, but a reader opened with CommandBehavior.SequentialAccess would need the
        ' reads in the query's column order.
        m_MaxSize5 = dr("MaxSize5")
        m_MaxSize6 = dr("MaxSize6")
        m_MaxSize7 = dr("MaxSize7")
        m_Cost5 = dr("Cost5")
        m_Cost6 = dr("Cost6")
        m_Cost7 = dr("Cost7")
        m_Price5 = dr("Price5")
        m_Price6 = dr("Price6")
        m_Price7 = dr("Price7")
    End Sub

#Region " Public Properties "
    ' School Year
    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal Value As Integer)
            ' Setters such as this one store the value as given; none of the properties check
            ' input or keep related fields in step.
            m_SchID = Value
        End Set
    End Property
    ' CostumeID
    Public Property CostID() As Integer
        Get
            Return m_CostID
        End Get
        Set(ByVal Value As Integer)
            m_CostID = Value
        End Set
    End Property
    ' CostumeName
    Public Property CostumeName() As String
        Get
            Return m_CostumeName
        End Get
        Set(ByVal Value As String)
            m_CostumeName = Value
        End Set
    End Property
    ' CatalogNo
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
    ' PageNo
    Public Property PageNo() As String
        Get
            Return m_PageNo
        End Get
        Set(ByVal Value As String)
            m_PageNo = Value
        End Set
    End Property
    ' SizeTable No
    Public Property SizeTblNo() As Integer
        Get
            Return m_SizeTblNo
        End Get
        Set(ByVal Value As Integer)
            m_SizeTblNo = Value
        End Set
    End Property
    ' CostumeFor
    Public Property CostumeFor() As Integer
        Get
            Return m_CostumeFor
        End Get
        Set(ByVal Value As Integer)
            m_CostumeFor = Value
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
    ' Allow Duplicate for this Costume
    Public Property AllowDuplicate() As Boolean
        Get
            Return m_AllowDuplicate
        End Get
        Set(ByVal Value As Boolean)
            m_AllowDuplicate = Value
        End Set
    End Property
    ' Vendor ID , VID
    Public Property VID() As Integer
        Get
            Return m_VID
        End Get
        Set(ByVal Value As Integer)
            ' Setting VID does not change VName, so both must be set together to keep the vendor
            ' ID and name matching.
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
    ' Maximum Size allowed for any student
    Public Property MaxSize1() As Integer
        Get
            Return m_MaxSize1
        End Get
        Set(ByVal Value As Integer)
            ' Nothing here compares the seven tiers, so MaxSize values may be set in any order or
            ' left at 0.
            m_MaxSize1 = Value
        End Set
    End Property
    Public Property MaxSize2() As Integer
        Get
            Return m_MaxSize2
        End Get
        Set(ByVal Value As Integer)
            m_MaxSize2 = Value
        End Set
    End Property
    Public Property MaxSize3() As Integer
        Get
            Return m_MaxSize3
        End Get
        Set(ByVal Value As Integer)
            m_MaxSize3 = Value
        End Set
    End Property
    Public Property MaxSize4() As Integer
        Get
            Return m_MaxSize4
        End Get
        Set(ByVal Value As Integer)
            m_MaxSize4 = Value
        End Set
    End Property
    Public Property MaxSize5() As Integer
        Get
            Return m_MaxSize5
        End Get
        Set(ByVal Value As Integer)
            m_MaxSize5 = Value
        End Set
    End Property
    Public Property MaxSize6() As Integer
        Get
            Return m_MaxSize6
        End Get
        Set(ByVal Value As Integer)
            m_MaxSize6 = Value
        End Set
    End Property
    Public Property MaxSize7() As Integer
        Get
            Return m_MaxSize7
        End Get
        Set(ByVal Value As Integer)
            m_MaxSize7 = Value
        End Set
    End Property

    ' Costs
    Public Property Cost1() As Decimal
        Get
            ' Cost and Price of the same index are separate fields; setting one leaves the other
            ' and the matching MaxSize unchanged.
            Return m_Cost1
        End Get
        Set(ByVal Value As Decimal)
            m_Cost1 = Value
        End Set
    End Property
    Public Property Cost2() As Decimal
        Get
            Return m_Cost2
        End Get
        Set(ByVal Value As Decimal)
            m_Cost2 = Value
        End Set
    End Property
    Public Property Cost3() As Decimal
        Get
            Return m_Cost3
        End Get
        Set(ByVal Value As Decimal)
            m_Cost3 = Value
        End Set
    End Property
    Public Property Cost4() As Decimal
        Get
            Return m_Cost4
        End Get
        Set(ByVal Value As Decimal)
            m_Cost4 = Value
        End Set
    End Property
    Public Property Cost5() As Decimal
        Get
            Return m_Cost5
        End Get
        Set(ByVal Value As Decimal)
            m_Cost5 = Value
        End Set
    End Property
    Public Property Cost6() As Decimal
        Get
            Return m_Cost6
        End Get
        Set(ByVal Value As Decimal)
            m_Cost6 = Value
        End Set
    End Property
    Public Property Cost7() As Decimal
        Get
            Return m_Cost7
        End Get
        Set(ByVal Value As Decimal)
            m_Cost7 = Value
        End Set
    End Property

    ' Prices
    Public Property Price1() As Decimal
        Get
            Return m_Price1
        End Get
        Set(ByVal Value As Decimal)
            m_Price1 = Value
        End Set
    End Property
    Public Property Price2() As Decimal
        Get
            Return m_Price2
        End Get
        Set(ByVal Value As Decimal)
            m_Price2 = Value
        End Set
    End Property
    Public Property Price3() As Decimal
        Get
            Return m_Price3
        End Get
        Set(ByVal Value As Decimal)
            m_Price3 = Value
        End Set
    End Property
    Public Property Price4() As Decimal
        Get
            Return m_Price4
        End Get
        Set(ByVal Value As Decimal)
            m_Price4 = Value
        End Set
    End Property
    Public Property Price5() As Decimal
        Get
            Return m_Price5
        End Get
        Set(ByVal Value As Decimal)
            m_Price5 = Value
        End Set
    End Property
    Public Property Price6() As Decimal
        Get
            Return m_Price6
        End Get
        Set(ByVal Value As Decimal)
            m_Price6 = Value
        End Set
    End Property
    ''' <summary>
    ''' Price7 closes the seventh tier; changing the number of tiers needs new fields and properties
    ''' here plus matching column reads in SetFromDataReader.
    ''' </summary>
    Public Property Price7() As Decimal
        Get
            Return m_Price7
        End Get
        Set(ByVal Value As Decimal)
            m_Price7 = Value
        End Set
    End Property
#End Region


End Class
