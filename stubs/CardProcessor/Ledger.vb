' Stand-in for the card processor's books (billing service): sessions, merchant profiles, the card
' vault (a token per card), every transaction with its amount and state, and the cards waiting for
' the token conversion. Kept in memory and saved to a data file after each change.

Imports System.IO
Imports System.Xml.Serialization

Namespace Global.CardProcessor

    Public Class Profile
        Public ProfileId As String
        Public ServiceId As String
        Public MerchantId As String
        Public Name As String
    End Class

    Public Class Card
        Public Token As String
        Public PAN As String
        Public Expire As String            ' MMYY
        Public Name As String
        Public Used As Decimal             ' charged and held, not yet given back
    End Class

    Public Class Transaction
        Public Id As String
        Public Kind As String              ' Authorize, AuthorizeAndCapture, ReturnById, ReturnUnlinked
        Public ProfileId As String
        Public ServiceId As String
        Public Token As String
        Public Amount As Decimal
        Public Returned As Decimal
        Public State As String             ' Authorized, Captured, Declined, Returned, Undone
        Public Captured As Boolean
        Public Approved As Boolean
        Public ApprovalCode As String
        Public [When] As Date              ' UTC
    End Class

    ''' <summary>One card of the conversion list; the names are the JSON keys of the conversion service.</summary>
    <System.Runtime.Serialization.DataContract(Name:="SnapConvert", [Namespace]:="")>
    Public Class ConvertRecord
        <System.Runtime.Serialization.DataMember(Order:=0)> Public Id As Integer
        <System.Runtime.Serialization.DataMember(Order:=1)> Public MID As String
        <System.Runtime.Serialization.DataMember(Order:=2)> Public ConsentID As Integer
        <System.Runtime.Serialization.DataMember(Order:=3)> Public MaskedPAN As String
        <System.Runtime.Serialization.DataMember(Order:=4)> Public Exp As String
        <System.Runtime.Serialization.DataMember(Order:=5)> Public Address As String
        <System.Runtime.Serialization.DataMember(Order:=6)> Public Zip As String
        <System.Runtime.Serialization.DataMember(Order:=7)> Public FName As String
        <System.Runtime.Serialization.DataMember(Order:=8)> Public LName As String
        <System.Runtime.Serialization.DataMember(Order:=9)> Public CardType As String
        <System.Runtime.Serialization.DataMember(Order:=10)> Public CardTypeInt As Integer
        <System.Runtime.Serialization.DataMember(Order:=11)> Public Token As String
        <System.Runtime.Serialization.DataMember(Order:=12)> Public Converted As Boolean
        <System.Runtime.Serialization.DataMember(Order:=13)> Public Matched As Boolean
        <System.Runtime.Serialization.DataMember(Order:=14)> Public SchId As Integer
    End Class

    Public Class Books
        Public Profiles As New List(Of Profile)
        Public Cards As New List(Of Card)
        Public Transactions As New List(Of Transaction)
        Public Conversions As New List(Of ConvertRecord)
    End Class

    ''' <summary>
    ''' The processor's state and its rules for a card: a valid number (Luhn) and expiry, a CVV of
    ''' the card's length, and a credit limit per card against which sales and holds count.
    ''' </summary>
    Public Module Ledger
        Public Const ServiceId As String = "BANKCARD01"
        Public DataFile As String
        Public Limit As Decimal = 2500D
        Public ReadOnly Lock As New Object
        Public Data As New Books
        Private ReadOnly Sessions As New Dictionary(Of String, Date)
        Private ReadOnly Rnd As New Random

        Public Sub Load()
            If File.Exists(DataFile) Then
                Using Reader As New StreamReader(DataFile)
                    Data = CType(New XmlSerializer(GetType(Books)).Deserialize(Reader), Books)
                End Using
            End If
        End Sub

        Public Sub Save()
            Using Writer As New StreamWriter(DataFile)
                Dim Serializer As New XmlSerializer(GetType(Books))
                Serializer.Serialize(Writer, Data)
            End Using
        End Sub

        ''' <summary>A session token good for 30 minutes.</summary>
        Public Function NewSession() As String
            Dim Token As String = Guid.NewGuid().ToString("N")
            Sessions(Token) = Now.AddMinutes(30)
            Return Token
        End Function

        ''' <summary>"" for a live session, else why not.</summary>
        Public Function CheckSession(ByVal Token As String) As String
            If Token Is Nothing OrElse Not Sessions.ContainsKey(Token) Then Return "Invalid session token."
            If Sessions(Token) < Now Then Return "The session token has expired."
            Return ""
        End Function

        Public Function FindProfile(ByVal ProfileId As String, ByVal Service As String) As Profile
            Return Data.Profiles.Find(Function(P) P.ProfileId = ProfileId And (Service Is Nothing OrElse P.ServiceId = Service))
        End Function

        Public Function FindTransaction(ByVal Id As String) As Transaction
            Return Data.Transactions.Find(Function(T) T.Id = Id)
        End Function

        Public Function FindCard(ByVal Token As String) As Card
            Return Data.Cards.Find(Function(C) C.Token = Token)
        End Function

        ''' <summary>The card's vault entry, made on first use; its token holds "-".</summary>
        Public Function Vault(ByVal PAN As String, ByVal Expire As String, ByVal Name As String) As Card
            Dim Found As Card = Data.Cards.Find(Function(C) C.PAN = PAN)
            If Found Is Nothing Then
                Found = New Card With {.Token = Guid.NewGuid().ToString("D"), .PAN = PAN}
                Data.Cards.Add(Found)
            End If
            If Expire <> "" Then Found.Expire = Expire
            If Trim(Name) <> "" Then Found.Name = Trim(Name)
            Return Found
        End Function

        Public Function NewTransaction(ByVal Kind As String, ByVal ProfileId As String, ByVal Token As String, ByVal Amount As Decimal) As Transaction
            Dim T As New Transaction With {.Id = Guid.NewGuid().ToString("N"), .Kind = Kind, .ProfileId = ProfileId, .ServiceId = ServiceId,
                                           .Token = Token, .Amount = Amount, .[When] = Date.UtcNow, .State = "Declined"}
            Data.Transactions.Add(T)
            Return T
        End Function

        Public Function ApprovalCode() As String
            Return Rnd.Next(0, 1000000).ToString("000000")
        End Function

        ''' <summary>"XXXXXXXXXXXX1111": as long as the number, all but the last four digits hidden.</summary>
        Public Function Masked(ByVal PAN As String) As String
            If PAN Is Nothing OrElse PAN.Length < 4 Then Return ""
            Return New String("X"c, PAN.Length - 4) & PAN.Substring(PAN.Length - 4)
        End Function

        Public Function CardType(ByVal PAN As String) As String
            Select Case Left(PAN, 1)
                Case "3" : Return "AmericanExpress"
                Case "4" : Return "Visa"
                Case "5", "2" : Return "MasterCard"
                Case "6" : Return "Discover"
            End Select
            Return ""
        End Function

        ''' <summary>"" when the card can be charged, else the decline reason.</summary>
        Public Function CheckCard(ByVal PAN As String, ByVal Expire As String, ByVal CVV As String) As String
            If PAN Is Nothing OrElse Not PAN.All(Function(C) Char.IsDigit(C)) OrElse PAN.Length < 13 OrElse PAN.Length > 19 OrElse Not Luhn(PAN) Then Return "Invalid card number"
            If Expire Is Nothing OrElse Expire.Length <> 4 OrElse Not IsNumeric(Expire) Then Return "Invalid expiration date"
            Dim Month As Integer = CInt(Expire.Substring(0, 2)), Year As Integer = 2000 + CInt(Expire.Substring(2, 2))
            If Month < 1 Or Month > 12 Then Return "Invalid expiration date"
            If New Date(Year, Month, 1).AddMonths(1) <= Today Then Return "Expired card"
            If CVV <> "" AndAlso (Not IsNumeric(CVV) OrElse CVV.Length <> If(Left(PAN, 1) = "3", 4, 3)) Then Return "CVV mismatch"
            If CardType(PAN) = "" Then Return "Card type not accepted"
            Return ""
        End Function

        Private Function Luhn(ByVal PAN As String) As Boolean
            Dim Sum As Integer = 0
            For I As Integer = 0 To PAN.Length - 1
                Dim D As Integer = AscW(PAN(PAN.Length - 1 - I)) - 48
                If I Mod 2 = 1 Then D = If(D * 2 > 9, D * 2 - 9, D * 2)
                Sum += D
            Next
            Return Sum Mod 10 = 0
        End Function

        ''' <summary>
        ''' Reads a conversion list, one card a line: MID,ConsentID,CardNumber,MMYY,FName,LName,Address,Zip.
        ''' Each card goes into the vault; a consent already listed is left as it is.
        ''' </summary>
        Public Sub ImportConversions(ByVal FileName As String)
            For Each Line As String In File.ReadAllLines(FileName)
                Dim F() As String = Line.Split(","c)
                If F.Length < 8 OrElse Not IsNumeric(F(1)) Then Continue For
                Dim Consent As Integer = CInt(F(1))
                If Data.Conversions.Exists(Function(R) R.MID = F(0).Trim And R.ConsentID = Consent) Then Continue For
                Dim PAN As String = F(2).Trim
                Dim C As Card = Vault(PAN, F(3).Trim, F(4).Trim & " " & F(5).Trim)
                Dim TypeName As String = CardType(PAN)
                Data.Conversions.Add(New ConvertRecord With {
                    .Id = Data.Conversions.Count + 1, .MID = F(0).Trim, .ConsentID = Consent, .MaskedPAN = Masked(PAN), .Exp = F(3).Trim,
                    .FName = F(4).Trim, .LName = F(5).Trim, .Address = F(6).Trim, .Zip = F(7).Trim, .CardType = TypeName,
                    .CardTypeInt = Array.IndexOf({"", "AmericanExpress", "Discover", "MasterCard", "Visa"}, TypeName), .Token = C.Token, .SchId = 1})
            Next
            Save()
        End Sub
    End Module

End Namespace
