' Talks to a web service whose base URL comes from application settings. Each call appends a
' method name and query string, downloads the response with WebClient and parses it.
' getSnapConvertData reads the response as a JSON list of SnapConvert records, while resetSnapData
' reads it as an integer. SnapConvert is a plain property holder that Newtonsoft.Json fills by
' property name.
Imports Newtonsoft.Json
Imports System.Net

Public Class _snapconvertManager

    Public Function getSnapConvertData(ByVal MID As String) As List(Of SnapConvert)

        Dim oSnapConvert As New List(Of SnapConvert)

        ' The settings URL is joined to the method text by plain concatenation, so it has to end
        ' where a method name can follow directly, for example with a slash.
        Dim Url As String = My.Settings.SnapConvertURL
        Dim GUID As String = "YOUR-SERVICE-GUID"
        Dim Method As String = String.Format("getSnapConvertData?GUID={0}&MID={1}", GUID, MID)

        ' New Uri throws UriFormatException if the combined text is not an absolute URI.
        Dim TotalURI As New Uri(Url & Method)

        ' Using disposes the WebClient when the block ends, whether the call returns or throws.
        Using client = New Net.WebClient()

            ' DownloadString blocks until the whole response is read and throws WebException on a
            ' connection or HTTP error. Nothing here catches it, so it reaches the caller.
            Dim ReturnData = client.DownloadString(TotalURI)
            ' The body must be a JSON array of objects, and an empty array gives an empty list.
            ' Newtonsoft.Json matches JSON member names to SnapConvert properties without regard
            ' to case.
            oSnapConvert = JsonConvert.DeserializeObject(ReturnData, GetType(List(Of SnapConvert)))
        End Using

        Return oSnapConvert

    End Function

    Public Function resetSnapData(ByVal MID As String) As Integer

        Dim oSnapConvert As New List(Of SnapConvert)

        Dim Url As String = My.Settings.SnapConvertURL
        Dim GUID As String = "YOUR-SERVICE-GUID"
        Dim Method As String = String.Format("resetSnapConvertData?GUID={0}&MID={1}", GUID, MID)

        Dim TotalURI As New Uri(Url & Method)

        Using client = New Net.WebClient()

            Dim ReturnData = client.DownloadString(TotalURI)

            ' The response body must be integer text such as "3"; CInt throws if it is not
            ' numeric. Returning inside Using still disposes the client.
            Return CInt(ReturnData)

        End Using

    End Function


End Class

''' <summary>
''' Holds one record as the service sends it. Each property only wraps its backing field, so a
''' member missing from the JSON leaves numbers at 0, booleans False and strings Nothing.
''' </summary>
Public Class SnapConvert


    Private m_Id As Integer
    Private m_MID As String
    Private m_ConsentID As Integer
    Private m_MaskedPAN As String
    Private m_Exp As String
    Private m_Address As String
    Private m_Zip As String
    Private m_FName As String
    Private m_LName As String
    Private m_CardType As String
    Private m_CardTypeInt As Integer
    Private m_Token As String
    Private m_Converted As Boolean
    Private m_Matched As Boolean
    Private m_SchId As Integer

    Public Property Id As Integer
        Get
            Return m_Id
        End Get
        Set(ByVal value As Integer)
            m_Id = value
        End Set
    End Property

    Public Property MID As String
        Get
            Return m_MID
        End Get
        Set(ByVal value As String)
            m_MID = value
        End Set
    End Property

    Public Property ConsentID As Integer
        Get
            Return m_ConsentID
        End Get
        Set(ByVal value As Integer)
            m_ConsentID = value
        End Set
    End Property

    Public Property MaskedPAN As String
        Get
            Return m_MaskedPAN
        End Get
        Set(ByVal value As String)
            m_MaskedPAN = value
        End Set
    End Property

    Public Property Exp As String
        Get
            Return m_Exp
        End Get
        Set(ByVal value As String)
            m_Exp = value
        End Set
    End Property

    Public Property Address As String
        Get
            Return m_Address
        End Get
        Set(ByVal value As String)
            m_Address = value
        End Set
    End Property

    Public Property Zip As String
        Get
            Return m_Zip
        End Get
        Set(ByVal value As String)
            m_Zip = value
        End Set
    End Property

    Public Property FName As String
        Get
            Return m_FName
        End Get
        Set(ByVal value As String)
            m_FName = value
        End Set
    End Property

    Public Property LName As String
        Get
            Return m_LName
        End Get
        Set(ByVal value As String)
            m_LName = value
        End Set
    End Property

    Public Property CardType As String
        Get
            Return m_CardType
        End Get
        Set(ByVal value As String)
            m_CardType = value
        End Set
    End Property

    Public Property CardTypeInt As Integer
        Get
            Return m_CardTypeInt
        End Get
        Set(ByVal value As Integer)
            m_CardTypeInt = value
        End Set
    End Property

    Public Property Token As String
        Get
            Return m_Token
        End Get
        Set(ByVal value As String)
            m_Token = value
        End Set
    End Property

    Public Property Converted As Boolean
        Get
            Return m_Converted
        End Get
        Set(ByVal value As Boolean)
            m_Converted = value
        End Set
    End Property

    Public Property Matched As Boolean
        Get
            Return m_Matched
        End Get
        Set(ByVal value As Boolean)
            m_Matched = value
        End Set
    End Property

    Public Property SchId As Integer
        Get
            Return m_SchId
        End Get
        Set(ByVal value As Integer)
            m_SchId = value
        End Set
    End Property
End Class
