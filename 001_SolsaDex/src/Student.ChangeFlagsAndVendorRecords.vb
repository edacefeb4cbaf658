' Tracks unsaved edits on the Student form and defines two plain record classes loaded from SQL
' query results. Each change event on the form's controls sets one of four flags (NoteChanged,
' StuChanged, MeasurementChanged, DrChanged), chosen by which group of fields the control belongs
' to. Nothing here resets these flags. Vendorrecord and VSize copy a single row from an
' SqlDataReader into private fields exposed through get/set properties. Their SetFromDataReader
' reads one row and then closes the reader, so each reader yields at most one object.
Imports System.Data.SqlClient
Imports System.Security.Cryptography

Partial Public Class Student
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' IsNumeric accepts text such as "3", "3.5" or " 2 ", which is left as typed. Anything else,
    ''' including an empty box or "abc", is replaced with "0" when the box loses focus. That
    ''' assignment raises YearsAtSchool_TextChanged, so the reset also sets StuChanged.
    ''' </summary>
    Private Sub YearsAtSchool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YearsAtSchool.LostFocus
        If Not IsNumeric(YearsAtSchool.Text) Then
            YearsAtSchool.Text = ("0")
        End If
    End Sub
#Region "Detect Change"
    ''' <summary>
    ''' Edits to the notes box set their own flag rather than StuChanged, so a notes-only edit can
    ''' be told apart from an edit to the student's details.
    ''' </summary>
    Private Sub Notes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Notes.TextChanged
        NoteChanged = True
    End Sub
    ''' <summary>
    ''' TextChanged fires on every keystroke and also whenever code assigns Text. Filling these
    ''' boxes with a loaded record therefore sets StuChanged as well, unless the flag is cleared
    ''' afterwards.
    ''' </summary>
    Private Sub FName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FName.TextChanged
        StuChanged = True
    End Sub
    Private Sub LName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LName.TextChanged
        StuChanged = True
    End Sub
    Private Sub Address_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Address.TextChanged
        StuChanged = True
    End Sub
    Private Sub City_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles City.TextChanged
        StuChanged = True
    End Sub
    Private Sub State_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles State.TextChanged
        StuChanged = True
    End Sub
    Private Sub Zip_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zip.TextChanged
        StuChanged = True
    End Sub
    Private Sub Phone_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Phone.TextChanged
        StuChanged = True
    End Sub
    Private Sub Cell_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cell.TextChanged
        StuChanged = True
    End Sub
    Private Sub EMail_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EMail.TextChanged
        StuChanged = True
    End Sub
    ''' <summary>
    ''' SelectedIndexChanged fires for both user picks and code that sets the selected index, so
    ''' loading a gender value counts as a change.
    ''' </summary>
    Private Sub StuGender_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StuGender.SelectedIndexChanged
        StuChanged = True
    End Sub
    ''' <summary>
    ''' A DateTimePicker raises ValueChanged only when the new Value differs from the current one.
    ''' Assigning the same date again leaves the flag alone.
    ''' </summary>
    Private Sub AcctDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctDate.ValueChanged
        StuChanged = True
    End Sub
    Private Sub InactiveDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InactiveDate.ValueChanged
        StuChanged = True
    End Sub
    Private Sub Privacy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Privacy.CheckedChanged
        StuChanged = True
    End Sub
    ''' <summary>
    ''' CheckedChanged fires in both directions, so ticking and then unticking the box still leaves
    ''' StuChanged True.
    ''' </summary>
    Private Sub chkDiscount_CheckedChanged(sender As Object, e As EventArgs) Handles chkDiscount.CheckedChanged
        StuChanged = True
    End Sub
    Private Sub ScanKey_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanKey.TextChanged
        StuChanged = True
    End Sub
    Private Sub BirthDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BirthDate.ValueChanged
        StuChanged = True
    End Sub
    ''' <summary>
    ''' StuSchool has two handlers. Choosing from the list raises SelectedIndexChanged, and typing
    ''' into the editable part raises TextChanged, so either path marks the record.
    ''' </summary>
    Private Sub StuSchool_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StuSchool.SelectedIndexChanged
        StuChanged = True
    End Sub
    Private Sub StuSchool_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuSchool.TextChanged
        StuChanged = True
    End Sub
    Private Sub Grade_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grade.TextChanged
        StuChanged = True
    End Sub
    Private Sub YearStarted_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YearStarted.TextChanged
        StuChanged = True
    End Sub
    ''' <summary>
    ''' Besides user typing, this also fires when YearsAtSchool_LostFocus replaces non-numeric text
    ''' with "0".
    ''' </summary>
    Private Sub YearsAtSchool_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YearsAtSchool.TextChanged
        StuChanged = True
    End Sub
    ''' <summary>
    ''' The five measurement boxes feed MeasurementChanged only. Unlike YearsAtSchool, they get no
    ''' numeric check here, so any text, including empty, sets the flag.
    ''' </summary>
    Private Sub Bust_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bust.TextChanged
        MeasurementChanged = True
    End Sub
    Private Sub Waist_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Waist.TextChanged
        MeasurementChanged = True
    End Sub
    Private Sub Hips_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hips.TextChanged
        MeasurementChanged = True
    End Sub
    Private Sub Inseam_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Inseam.TextChanged
        MeasurementChanged = True
    End Sub
    Private Sub Girth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Girth.TextChanged
        MeasurementChanged = True
    End Sub
    'Dr
    Private Sub DrPhone_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DrPhone.TextChanged
        DrChanged = True
    End Sub
    ''' <summary>
    ''' DrPhone, Allergies and OtherMed all set DrChanged, kept separate from the student and
    ''' measurement flags.
    ''' </summary>
    Private Sub Allergies_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Allergies.TextChanged
        DrChanged = True
    End Sub
    Private Sub OtherMed_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherMed.TextChanged
        DrChanged = True
    End Sub

#End Region
End Class

#Region "CostumeClass"
#Region "Vendor"
''' <summary>
''' Holds one vendor row. Each private field matches a reader column of the same name, read in
''' SetFromDataReader.
''' </summary>
Public Class Vendorrecord
    Private m_SchID As Integer
    Private m_VID As Integer
    Private m_CostumeVendor As Boolean
    Private m_CustNo As String
    Private m_Name As String
    Private m_Contact As String
    Private m_Address As String
    Private m_City As String
    Private m_State As String
    Private m_ZipCode As String
    Private m_Phone As String
    Private m_Fax As String
    Private m_SalesTax As Single
    Private m_OrderDate As DateTime
    Private m_PictureDate As DateTime
    Private m_ReqDate As DateTime
    Private m_Notes As String
    Private m_EMail As String


    ''' <summary>
    ''' Calls Read once and ignores its result, so the object takes the reader's next unread row. If
    ''' no row is left, the first column access throws InvalidOperationException. Columns are looked
    ''' up by name, and a missing column throws IndexOutOfRangeException. CType of a DBNull value to
    ''' String, DateTime, Integer or Boolean throws InvalidCastException, so every listed column
    ''' must be non-null in the row.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As SqlDataReader)
        dr.Read()
        Me.m_SchID = CType(dr("SchId"), Integer)
        Me.m_VID = CType(dr("VID"), Integer)
        Me.m_CostumeVendor = CType(dr("CostumeVendor"), Boolean)
        Me.m_CustNo = CType(dr("CustNo"), String)
        Me.m_Name = CType(dr("Name"), String)
        Me.m_Contact = CType(dr("Contact"), String)
        Me.m_Address = CType(dr("Address"), String)
        Me.m_City = CType(dr("City"), String)
        Me.m_State = CType(dr("State"), String)
        Me.m_ZipCode = CType(dr("ZipCode"), String)
        Me.m_Phone = CType(dr("Phone"), String)
        Me.m_Fax = CType(dr("Fax"), String)
        ' The boxed SalesTax value is converted to Single, so a decimal column value such as
        ' 0.0825 is stored as the nearest Single rather than exactly.
        Me.m_SalesTax = CType(dr("SalesTax"), Single)
        ' The three dates (order, picture, required) are copied as DateTime values with no null
        ' handling. A NULL in any of them stops the load at that column.
        Me.m_OrderDate = CType(dr("OrderDate"), DateTime)
        Me.m_PictureDate = CType(dr("PictureDate"), DateTime)
        Me.m_ReqDate = CType(dr("ReqDate"), DateTime)
        Me.m_Notes = CType(dr("Notes"), String)
        Me.m_EMail = CType(dr("EMail"), String)
        ' Closing here means the caller cannot read further rows from the same reader. A new query
        ' is needed for each Vendorrecord loaded this way.
        dr.Close()
    End Sub
    ''' <summary>
    ''' The properties are plain pass-through storage with no validation. Setting one changes only
    ''' this object, since nothing in the class writes back to the database.
    ''' </summary>
    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal Value As Integer)
            m_SchID = Value
        End Set
    End Property

    Public Property VID() As Integer
        Get
            Return m_VID
        End Get
        Set(ByVal Value As Integer)
            m_VID = Value
        End Set
    End Property
    Public Property CostumeVendor() As Boolean
        Get
            Return m_CostumeVendor
        End Get
        Set(ByVal Value As Boolean)
            m_CostumeVendor = Value
        End Set
    End Property
    Public Property CustNo() As String
        Get
            Return m_CustNo
        End Get
        Set(ByVal Value As String)
            m_CustNo = Value
        End Set
    End Property
    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal Value As String)
            m_Name = Value
        End Set
    End Property
    Public Property Contact() As String
        Get
            Return m_Contact
        End Get
        Set(ByVal Value As String)
            m_Contact = Value
        End Set
    End Property
    Public Property Address() As String
        Get
            Return m_Address
        End Get
        Set(ByVal Value As String)
            m_Address = Value
        End Set
    End Property
    Public Property City() As String
        Get
            Return m_City
        End Get
        Set(ByVal Value As String)
            m_City = Value
        End Set
    End Property
    Public Property State() As String
        Get
            Return m_State
        End Get
        Set(ByVal Value As String)
            m_State = Value
        End Set
    End Property
    Public Property ZipCode() As String
        Get
            Return m_ZipCode
        End Get
        Set(ByVal Value As String)
            m_ZipCode = Value
        End Set
    End Property
    Public Property Phone() As String
        Get
            Return m_Phone
        End Get
        Set(ByVal Value As String)
            m_Phone = Value
        End Set
    End Property
    Public Property Fax() As String
        Get
            Return m_Fax
        End Get
        Set(ByVal Value As String)
            m_Fax = Value
        End Set
    End Property
    ''' <summary>
    ''' Holds whatever SetFromDataReader or a caller stored. There is no range check, so a negative
    ''' value or one above 1 is accepted as is.
    ''' </summary>
    Public Property SalesTax() As Single
        Get
            Return m_SalesTax
        End Get
        Set(ByVal Value As Single)
            m_SalesTax = Value
        End Set
    End Property
    Public Property OrderDate() As DateTime
        Get
            Return m_OrderDate
        End Get
        Set(ByVal Value As DateTime)
            m_OrderDate = Value
        End Set
    End Property
    Public Property PictureDate() As DateTime
        Get
            Return m_PictureDate
        End Get
        Set(ByVal Value As DateTime)
            m_PictureDate = Value
        End Set
    End Property
    Public Property ReqDate() As DateTime
        Get
            Return m_ReqDate
        End Get
        Set(ByVal Value As DateTime)
            m_ReqDate = Value
        End Set
    End Property
    Public Property Notes() As String
        Get
            Return m_Notes
        End Get
        Set(ByVal Value As String)
            m_Notes = Value
        End Set
    End Property
    Public Property EMail() As String
        Get
            Return m_EMail
        End Get
        Set(ByVal Value As String)
            m_EMail = Value
        End Set
    End Property
End Class
#End Region
#Region "Vendor Size"
''' <summary>
''' Holds one row of a vendor size table: VID (the same column name as in Vendorrecord), a table
''' number, a girth value, a size label and SizIdx.
''' </summary>
Public Class VSize
    Private m_VID As Integer
    Private m_TblNo As Integer
    Private m_Girth As Single
    Private m_Size As String
    Private m_SizIdx As Integer

    ''' <summary>
    ''' Follows the same pattern as Vendorrecord.SetFromDataReader. It takes exactly one row per
    ''' call, throws on a missing row, a missing column or a NULL value, and closes the reader
    ''' afterwards. A caller loading several sizes must therefore run a separate reader for each
    ''' one.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As SqlDataReader)
        dr.Read()
        Me.m_VID = CType(dr("VID"), Integer)
        Me.m_TblNo = CType(dr("TblNo"), Integer)
        ' Girth is converted to Single in the same way as Vendorrecord.SalesTax, so fractional
        ' values are stored approximately.
        Me.m_Girth = CType(dr("Girth"), Single)
        Me.m_Size = CType(dr("Size"), String)
        ' SizIdx is copied as an Integer. The class does not check it against the Size text.
        Me.m_SizIdx = CType(dr("SizIdx"), Integer)
        dr.Close()
    End Sub
    ''' <summary>
    ''' As in Vendorrecord, these properties only store and return the fields, with no checks or
    ''' database writes.
    ''' </summary>
    Public Property VID() As Integer
        Get
            Return m_VID
        End Get
        Set(ByVal Value As Integer)
            m_VID = Value
        End Set
    End Property
    Public Property TblNo() As Integer
        Get
            Return m_TblNo
        End Get
        Set(ByVal Value As Integer)
            m_TblNo = Value
        End Set
    End Property
    Public Property Girth() As Single
        Get
            Return m_Girth
        End Get
        Set(ByVal Value As Single)
            m_Girth = Value
        End Set
    End Property
    Public Property Size() As String
        Get
            Return m_Size
        End Get
        Set(ByVal Value As String)
            m_Size = Value
        End Set
    End Property
    Public Property SizIdx() As Integer
        Get
            Return m_SizIdx
        End Get
        Set(ByVal Value As Integer)
            m_SizIdx = Value
        End Set
    End Property
End Class

#End Region
#End Region
