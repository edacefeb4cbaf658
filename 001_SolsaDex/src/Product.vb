' Holds one inventory item's values in memory, loaded column by column from the current row of an
' OLE DB data reader. A caller first advances the reader with Read, then calls SetFromDataReader
' to copy that row's twenty-three columns into private fields. After that, the values are read or
' changed through the matching properties. Nothing in this class writes back to the database, so
' property changes stay in this object only.
Imports System.Data.OleDb

Public Class Product
    ''' <summary>
    ''' Each field mirrors one column filled by SetFromDataReader. Until that method runs, numbers
    ''' are zero, strings are Nothing, OnSale is False and both dates hold the Date type's default
    ''' value.
    ''' </summary>
    Private m_SchId As Integer
    Private m_InvID As Integer
    Private m_VID As Integer
    Private m_ProdCode As String
    Private m_Description As String
    Private m_Department As String
    Private m_Category As String
    Private m_Style As String
    Private m_Size As String
    Private m_Color As String
    Private m_OnHand As Integer
    Private m_MinQty As Integer
    Private m_OrderQty As Integer
    Private m_AvgCost As Decimal
    Private m_ListPrice As Decimal
    Private m_SalePrice As Decimal
    Private m_TotalSold As Integer
    Private m_TotalRec As Integer
    Private m_OnSale As Boolean
    Private m_Tax As Integer
    Private m_LastSold As Date
    Private m_LastRec As Date
    Private m_Labels As Integer

    ''' <summary>
    ''' Each indexer call returns an Object that is converted implicitly to the field's type under
    ''' Visual Basic conversion rules. The reader must be positioned on a row, or the indexer
    ''' throws. A column name the query did not return raises IndexOutOfRangeException. A DBNull
    ''' value cannot convert and raises InvalidCastException, which leaves the fields assigned
    ''' before it updated and the later ones unchanged.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As OleDbDataReader)
        ' Columns are looked up by name, so their order in the query does not matter, but every
        ' name below must be present.
        m_SchId = dr("SchID")
        m_InvID = dr("InvID")
        m_VID = dr("VID")
        m_ProdCode = dr("ProdCode")
        m_Description = dr("Description")
        m_Department = dr("Department")
        m_Category = dr("Category")
        m_Style = dr("Style")
        m_Size = dr("Size")
        m_Color = dr("Color")
        m_OnHand = dr("OnHand")
        m_MinQty = dr("MinQty")
        m_OrderQty = dr("OrderQty")
        ' The three money columns convert into Decimal, so a Double or Currency source column is
        ' accepted. Later arithmetic on them then avoids binary rounding, so 0.1 plus 0.2 stays
        ' exactly 0.3.
        m_AvgCost = dr("AvgCost")
        m_ListPrice = dr("ListPrice")
        m_SalePrice = dr("SalePrice")
        m_TotalSold = dr("TotalSold")
        m_TotalRec = dr("TotalRec")
        ' Under the implicit conversion, a numeric column maps zero to False and any other value
        ' to True, so -1 and 1 both load as True.
        m_OnSale = dr("OnSale")
        m_Tax = dr("Tax")
        m_LastSold = dr("LastSold")
        m_LastRec = dr("LastRec")
        m_Labels = dr("Labels")
    End Sub

    ''' <summary>
    ''' Every property stores and returns its field with no checks, so negative quantities or
    ''' prices, empty codes and out-of-order dates are kept exactly as given.
    ''' </summary>
    Public Property SchID() As Integer
        Get
            Return m_SchId
        End Get
        Set
            m_SchId = value
        End Set
    End Property

    Public Property InvID() As Integer
        Get
            Return m_InvID
        End Get
        Set
            m_InvID = value
        End Set
    End Property

    Public Property VID() As Integer
        Get
            Return m_VID
        End Get
        Set
            m_VID = value
        End Set
    End Property

    Public Property ProdCode() As String
        Get
            Return m_ProdCode
        End Get
        Set
            m_ProdCode = value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return m_Description
        End Get
        Set
            m_Description = value
        End Set
    End Property

    Public Property Department() As String
        Get
            Return m_Department
        End Get
        Set
            m_Department = value
        End Set
    End Property

    Public Property Category() As String
        Get
            Return m_Category
        End Get
        Set
            m_Category = value
        End Set
    End Property

    Public Property Style() As String
        Get
            Return m_Style
        End Get
        Set
            m_Style = value
        End Set
    End Property

    Public Property Size() As String
        Get
            Return m_Size
        End Get
        Set
            m_Size = value
        End Set
    End Property

    Public Property Color() As String
        Get
            Return m_Color
        End Get
        Set
            m_Color = value
        End Set
    End Property

    Public Property OnHand() As Integer
        Get
            Return m_OnHand
        End Get
        Set
            m_OnHand = value
        End Set
    End Property

    Public Property MinQty() As Integer
        Get
            Return m_MinQty
        End Get
        Set
            m_MinQty = value
        End Set
    End Property

    Public Property OrderQty() As Integer
        Get
            Return m_OrderQty
        End Get
        Set
            m_OrderQty = value
        End Set
    End Property

    Public Property AvgCost() As Decimal
        Get
            Return m_AvgCost
        End Get
        Set
            m_AvgCost = value
        End Set
    End Property

    Public Property ListPrice() As Decimal
        Get
            Return m_ListPrice
        End Get
        Set
            m_ListPrice = value
        End Set
    End Property

    Public Property SalePrice() As Decimal
        Get
            Return m_SalePrice
        End Get
        Set
            m_SalePrice = value
        End Set
    End Property

    Public Property TotalSold() As Integer
        Get
            Return m_TotalSold
        End Get
        Set
            m_TotalSold = value
        End Set
    End Property

    Public Property TotalRec() As Integer
        Get
            Return m_TotalRec
        End Get
        Set
            m_TotalRec = value
        End Set
    End Property

    ''' <summary>
    ''' Setting OnSale does not touch SalePrice or ListPrice, so a caller must keep the flag and
    ''' prices consistent itself.
    ''' </summary>
    Public Property OnSale() As Boolean
        Get
            Return m_OnSale
        End Get
        Set
            m_OnSale = value
        End Set
    End Property

    Public Property Tax() As Integer
        Get
            Return m_Tax
        End Get
        Set
            m_Tax = value
        End Set
    End Property

    Public Property LastSold() As Date
        Get
            Return m_LastSold
        End Get
        Set
            m_LastSold = value
        End Set
    End Property

    Public Property LastRec() As Date
        Get
            Return m_LastRec
        End Get
        Set
            m_LastRec = value
        End Set
    End Property

    Public Property Labels() As Integer
        Get
            Return m_Labels
        End Get
        Set
            m_Labels = value
        End Set
    End Property
End Class
