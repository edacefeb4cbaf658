' Stand-in for the card processor's web services (a billing service): sign-on and service
' information with the merchant profiles, transaction processing (sale, authorize, void, return)
' and the transaction query, on the program's own contracts. A decline is an answer with Status
' Failure; a bad session is a fault. Requests the program never makes are refused with a fault.

Imports System.ServiceModel
Imports Info = SolsaDex.EVOServiceInfo
Imports TP = SolsaDex.EvoTransactionProc
Imports DS = SolsaDex.EvoDataServices

Namespace Global.CardProcessor

    Friend Module Refusal
        ''' <summary>
        ''' Every operation that throws this fault does nothing else in this stub, whereas the real
        ''' service carries it out. The caller sees a FaultException.
        ''' </summary>
        Public Function NotOffered() As FaultException
            Return New FaultException("This request is not offered by the stand-in processor.")
        End Function
    End Module

    Public Class ServiceInformation
        Implements Info.ICWSServiceInformation

        Private Sub Check(ByVal Session As String)
            Dim Why As String = Ledger.CheckSession(Session)
            If Why = "" Then Exit Sub
            If Why.Contains("expired") Then Throw New FaultException(Of Info.ExpiredTokenFault)(New Info.ExpiredTokenFault, Why)
            Throw New FaultException(Of Info.InvalidTokenFault)(New Info.InvalidTokenFault, Why)
        End Sub

        Public Function Ping(ByVal request As Info.PingRequest) As Info.PingResponse1 Implements Info.ICWSServiceInformation.Ping
            Return New Info.PingResponse1(New TP.PingResponse With {.IsSuccess = True, .Message = "OK"})
        End Function

        ''' <summary>Any identity token opens a session; an empty one is refused.</summary>
        Public Function SignOnWithToken(ByVal identityToken As String) As String Implements Info.ICWSServiceInformation.SignOnWithToken
            ' Any non-empty identity token is accepted in this stub, whereas the real service
            ' signs on only with an identity token it issued and faults on any other.
            If String.IsNullOrEmpty(identityToken) Then Throw New FaultException(Of Info.InvalidTokenFault)(New Info.InvalidTokenFault, "An identity token is required.")
            SyncLock Ledger.Lock
                Return Ledger.NewSession()
            End SyncLock
        End Function

        Public Function GetServiceInformation(ByVal sessionToken As String) As Info.ServiceInformation Implements Info.ICWSServiceInformation.GetServiceInformation
            SyncLock Ledger.Lock
                Check(sessionToken)
            End SyncLock
            Dim Bankcard As New Info.BankcardService With {.ServiceId = Ledger.ServiceId, .ServiceName = "Bankcard",
                .Tenders = New Info.Tenders With {.Credit = True},
                .Operations = New Info.Operations With {.AuthAndCapture = True, .Authorize = True, .Undo = True, .ReturnById = True, .ReturnUnlinked = True}}
            Return New Info.ServiceInformation With {.BankcardServices = {Bankcard}}
        End Function

        Public Function IsMerchantProfileInitialized(ByVal sessionToken As String, ByVal serviceId As String, ByVal merchantProfileId As String, ByVal tenderType As Info.TenderType) As Boolean Implements Info.ICWSServiceInformation.IsMerchantProfileInitialized
            SyncLock Ledger.Lock
                Check(sessionToken)
                Return tenderType = Info.TenderType.Credit AndAlso Ledger.FindProfile(merchantProfileId, serviceId) IsNot Nothing
            End SyncLock
        End Function

        Public Sub SaveMerchantProfiles(ByVal sessionToken As String, ByVal serviceId As String, ByVal tenderType As Info.TenderType, ByVal merchantProfiles() As Info.MerchantProfile) Implements Info.ICWSServiceInformation.SaveMerchantProfiles
            SyncLock Ledger.Lock
                Check(sessionToken)
                If serviceId <> Ledger.ServiceId Then Throw New FaultException("Unknown service " & serviceId & ".")
                If tenderType <> Info.TenderType.Credit Then Throw New FaultException("Only credit profiles are kept.")
                For Each P As Info.MerchantProfile In If(merchantProfiles, {})
                    If String.IsNullOrEmpty(P.ProfileId) OrElse P.MerchantData Is Nothing OrElse String.IsNullOrEmpty(P.MerchantData.MerchantId) Then
                        Throw New FaultException("A merchant profile needs its ProfileId and MerchantId.")
                    End If
                    Ledger.Data.Profiles.RemoveAll(Function(Old) Old.ProfileId = P.ProfileId)
                    Ledger.Data.Profiles.Add(New Profile With {.ProfileId = P.ProfileId, .ServiceId = serviceId, .MerchantId = P.MerchantData.MerchantId, .Name = P.MerchantData.Name})
                Next
                Ledger.Save()
            End SyncLock
        End Sub

        Public Function GetMerchantProfile(ByVal sessionToken As String, ByVal merchantProfileId As String, ByVal serviceId As String, ByVal tenderType As Info.TenderType) As Info.MerchantProfile Implements Info.ICWSServiceInformation.GetMerchantProfile
            SyncLock Ledger.Lock
                Check(sessionToken)
                Dim P As Profile = Ledger.FindProfile(merchantProfileId, serviceId)
                If P Is Nothing Then Throw New FaultException("No merchant profile " & merchantProfileId & ".")
                Return New Info.MerchantProfile With {.ProfileId = P.ProfileId, .ServiceId = P.ServiceId, .ServiceName = "Bankcard",
                    .MerchantData = New Info.MerchantProfileMerchantData With {.MerchantId = P.MerchantId, .Name = P.Name}}
            End SyncLock
        End Function

        Public Function SaveApplicationData(ByVal sessionToken As String, ByVal applicationData As Info.ApplicationData) As String Implements Info.ICWSServiceInformation.SaveApplicationData
            Throw NotOffered()
        End Function

        Public Function GetApplicationData(ByVal sessionToken As String, ByVal applicationProfileId As String) As Info.ApplicationData Implements Info.ICWSServiceInformation.GetApplicationData
            Throw NotOffered()
        End Function

        Public Sub DeleteApplicationData(ByVal sessionToken As String, ByVal applicationProfileId As String) Implements Info.ICWSServiceInformation.DeleteApplicationData
            Throw NotOffered()
        End Sub

        Public Function GetMerchantProfiles(ByVal sessionToken As String, ByVal serviceId As String, ByVal tenderType As Info.TenderType) As Info.MerchantProfile() Implements Info.ICWSServiceInformation.GetMerchantProfiles
            Throw NotOffered()
        End Function

        Public Function GetMerchantProfileIds(ByVal sessionToken As String, ByVal serviceId As String, ByVal tenderType As Info.TenderType) As String() Implements Info.ICWSServiceInformation.GetMerchantProfileIds
            Throw NotOffered()
        End Function

        Public Function GetMerchantProfilesByProfileId(ByVal sessionToken As String, ByVal merchantProfileId As String) As Info.MerchantProfile() Implements Info.ICWSServiceInformation.GetMerchantProfilesByProfileId
            Throw NotOffered()
        End Function

        Public Sub DeleteMerchantProfile(ByVal sessionToken As String, ByVal merchantProfileId As String, ByVal serviceId As String, ByVal tenderType As Info.TenderType) Implements Info.ICWSServiceInformation.DeleteMerchantProfile
            Throw NotOffered()
        End Sub

        Public Function SignOnWithUsernamePassword(ByVal serviceKey As String, ByVal username As String, ByVal password As String) As Info.TokenResponse Implements Info.ICWSServiceInformation.SignOnWithUsernamePassword
            Throw NotOffered()
        End Function

        Public Sub ChangePassword(ByVal serviceKey As String, ByVal userName As String, ByVal password As String, ByVal newPassword As String) Implements Info.ICWSServiceInformation.ChangePassword
            Throw NotOffered()
        End Sub

        Public Sub ChangeUsername(ByVal serviceKey As String, ByVal userName As String, ByVal password As String, ByVal newUsername As String) Implements Info.ICWSServiceInformation.ChangeUsername
            Throw NotOffered()
        End Sub

        Public Sub ChangeEmail(ByVal serviceKey As String, ByVal userName As String, ByVal password As String, ByVal newEmail As String) Implements Info.ICWSServiceInformation.ChangeEmail
            Throw NotOffered()
        End Sub

        Public Function GetPasswordExpiration(ByVal serviceKey As String, ByVal userName As String, ByVal password As String) As Date Implements Info.ICWSServiceInformation.GetPasswordExpiration
            Throw NotOffered()
        End Function

        Public Sub ValidateMerchantProfile(ByVal sessionToken As String, ByVal serviceId As String, ByVal tenderType As Info.TenderType, ByVal merchantProfile As Info.MerchantProfile) Implements Info.ICWSServiceInformation.ValidateMerchantProfile
            Throw NotOffered()
        End Sub

        Public Function GetAllClaims(ByVal identityToken As String) As Info.ClaimMetaData() Implements Info.ICWSServiceInformation.GetAllClaims
            Throw NotOffered()
        End Function

        Public Function GetClaims(ByVal identityToken As String, ByVal claimNSs() As String) As Info.ClaimMetaData() Implements Info.ICWSServiceInformation.GetClaims
            Throw NotOffered()
        End Function

        Public Function SignOnAndAddClaims(ByVal identityToken As String, ByVal claims() As Info.ClaimMetaData) As String Implements Info.ICWSServiceInformation.SignOnAndAddClaims
            Throw NotOffered()
        End Function

        Public Function DelegatedSignOn(ByVal identityToken As String, ByVal onBehalfOfServiceKey As String) As String Implements Info.ICWSServiceInformation.DelegatedSignOn
            Throw NotOffered()
        End Function
    End Class

    ''' <summary>
    ''' Sales, authorizations, voids and returns against the card vault and each card's limit.
    ''' </summary>
    Public Class TransactionProcessing
        Implements TP.ICwsTransactionProcessing

        Public Function Ping(ByVal request As TP.PingRequest) As TP.PingResponse1 Implements TP.ICwsTransactionProcessing.Ping
            Return New TP.PingResponse1(New TP.PingResponse With {.IsSuccess = True, .Message = "OK"})
        End Function

        Public Function AuthorizeAndCapture(ByVal sessionToken As String, ByVal transaction As TP.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.AuthorizeAndCapture
            Return Charge(sessionToken, transaction, applicationProfileId, merchantProfileId, workflowId, True)
        End Function

        Public Function Authorize(ByVal sessionToken As String, ByVal transaction As TP.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.Authorize
            Return Charge(sessionToken, transaction, applicationProfileId, merchantProfileId, workflowId, False)
        End Function

        Public Function ReturnUnlinked(ByVal sessionToken As String, ByVal transaction As TP.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.ReturnUnlinked
            SyncLock Ledger.Lock
                CheckSession(sessionToken)
                Dim Bank As TP.BankcardTransaction = TryCast(transaction, TP.BankcardTransaction)
                Dim C As Card = Nothing
                Dim Why As String = CheckRequest(Bank, applicationProfileId, merchantProfileId, workflowId)
                If Why = "" Then Why = FindTender(Bank, C)
                Dim T As Transaction = Ledger.NewTransaction("ReturnUnlinked", merchantProfileId, If(C Is Nothing, "", C.Token), If(Bank Is Nothing OrElse Bank.TransactionData Is Nothing, 0D, Bank.TransactionData.Amount))
                If Why = "" Then
                    C.Used = Math.Max(0D, C.Used - T.Amount)
                    Approve(T, True)
                End If
                Return Answer(T, C, Why, T.Amount)
            End SyncLock
        End Function

        Public Function ReturnById(ByVal sessionToken As String, ByVal differenceData As TP.[Return], ByVal applicationProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.ReturnById
            SyncLock Ledger.Lock
                CheckSession(sessionToken)
                Dim Sale As Transaction = If(differenceData Is Nothing, Nothing, Ledger.FindTransaction(differenceData.TransactionId))
                Dim Why As String = ""
                Dim Amount As Decimal = 0
                If Sale Is Nothing OrElse Not Sale.Captured OrElse Sale.Kind <> "AuthorizeAndCapture" Then
                    Why = "No captured sale " & If(differenceData Is Nothing, "", differenceData.TransactionId)
                Else
                    Amount = If(differenceData.Amount > 0, differenceData.Amount, Sale.Amount - Sale.Returned)
                    If Amount > Sale.Amount - Sale.Returned Then Why = "Return exceeds the amount captured"
                End If
                Dim T As Transaction = Ledger.NewTransaction("ReturnById", If(Sale Is Nothing, "", Sale.ProfileId), If(Sale Is Nothing, "", Sale.Token), Amount)
                Dim C As Card = Ledger.FindCard(T.Token)
                If Why = "" Then
                    Sale.Returned += Amount
                    If Sale.Returned >= Sale.Amount Then Sale.State = "Returned"
                    If C IsNot Nothing Then C.Used = Math.Max(0D, C.Used - Amount)
                    Approve(T, True)
                End If
                Return Answer(T, C, Why, Amount)
            End SyncLock
        End Function

        ''' <summary>Voids an authorization not captured, releasing its hold on the card.</summary>
        Public Function Undo(ByVal sessionToken As String, ByVal differenceData As TP.Undo, ByVal applicationProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.Undo
            SyncLock Ledger.Lock
                CheckSession(sessionToken)
                Dim Auth As Transaction = If(differenceData Is Nothing, Nothing, Ledger.FindTransaction(differenceData.TransactionId))
                Dim Reply As New TP.Response With {.Status = TP.Status.Failure, .StatusCode = "12", .StatusMessage = "No authorization to void"}
                If Auth IsNot Nothing AndAlso Auth.State = "Authorized" Then
                    Dim C As Card = Ledger.FindCard(Auth.Token)
                    If C IsNot Nothing Then C.Used = Math.Max(0D, C.Used - Auth.Amount)
                    Auth.State = "Undone"
                    Ledger.Save()
                    Reply = New TP.Response With {.Status = TP.Status.Successful, .StatusCode = "00", .StatusMessage = "Voided", .TransactionId = Auth.Id,
                                                  .TransactionState = TP.TransactionState.Undone}
                End If
                Return Reply
            End SyncLock
        End Function

        Private Sub CheckSession(ByVal Session As String)
            Dim Why As String = Ledger.CheckSession(Session)
            If Why <> "" Then Throw New FaultException(Why)
        End Sub

        ''' <summary>A sale (Capture) or a hold on the card for the amount, or what is left of its limit when a partial approval is allowed.</summary>
        Private Function Charge(ByVal Session As String, ByVal Request As TP.Transaction, ByVal AppProfile As String, ByVal ProfileId As String, ByVal Workflow As String, ByVal Capture As Boolean) As TP.Response
            SyncLock Ledger.Lock
                CheckSession(Session)
                Dim Bank As TP.BankcardTransaction = TryCast(Request, TP.BankcardTransaction)
                Dim C As Card = Nothing
                Dim Why As String = CheckRequest(Bank, AppProfile, ProfileId, Workflow)
                If Why = "" Then Why = FindTender(Bank, C)
                Dim Asked As Decimal = If(Bank Is Nothing OrElse Bank.TransactionData Is Nothing, 0D, Bank.TransactionData.Amount)
                Dim T As Transaction = Ledger.NewTransaction(If(Capture, "AuthorizeAndCapture", "Authorize"), ProfileId, If(C Is Nothing, "", C.Token), Asked)
                If Why = "" Then
                    ' Declines here come only from the card checks and one fixed limit per card
                    ' kept in the ledger, not from the card's issuer as with the real service.
                    Dim Available As Decimal = Ledger.Limit - C.Used
                    If Asked > Available Then
                        If Bank.TransactionData.PartialApprovalCapable = TP.PartialApprovalSupportType.Capable And Available > 0 Then T.Amount = Available Else Why = "Insufficient funds"
                    End If
                End If
                If Why = "" Then
                    C.Used += T.Amount
                    Approve(T, Capture)
                End If
                Return Answer(T, C, Why, Asked)
            End SyncLock
        End Function

        Private Function CheckRequest(ByVal Bank As TP.BankcardTransaction, ByVal AppProfile As String, ByVal ProfileId As String, ByVal Workflow As String) As String
            If Bank Is Nothing OrElse Bank.TransactionData Is Nothing Then Return "Only bankcard transactions are accepted"
            If String.IsNullOrEmpty(AppProfile) Then Return "Application profile required"
            If Workflow <> Ledger.ServiceId Then Return "Unknown service"
            If Ledger.FindProfile(ProfileId, Workflow) Is Nothing Then Return "Merchant profile not initialized"
            If Bank.TransactionData.Amount <= 0 Then Return "Invalid amount"
            Return ""
        End Function

        ''' <summary>
        ''' The card of the request: the vault's card for a token, else the number and expiry as keyed
        ''' or read from the track text of a swipe (expiry YYMM there). "" when it can be charged.
        ''' </summary>
        Private Function FindTender(ByVal Bank As TP.BankcardTransaction, ByRef C As Card) As String
            Dim Tender As TP.BankcardTenderData = TryCast(Bank.TenderData, TP.BankcardTenderData)
            If Tender Is Nothing Then Return "No card data"
            Dim Data As TP.CardData = If(Tender.CardData, New TP.CardData)
            Dim CVV As String = If(Tender.CardSecurityData Is Nothing, "", Tender.CardSecurityData.CVData)
            Dim Name As String = ""
            If Bank.CustomerData IsNot Nothing AndAlso Bank.CustomerData.BillingData IsNot Nothing AndAlso Bank.CustomerData.BillingData.Name IsNot Nothing Then
                Name = Bank.CustomerData.BillingData.Name.First & " " & Bank.CustomerData.BillingData.Name.Last
            End If
            Dim Why As String
            If Not String.IsNullOrEmpty(Tender.PaymentAccountDataToken) Then
                C = Ledger.FindCard(Tender.PaymentAccountDataToken)
                If C Is Nothing Then Return "Invalid token"
                Dim Expire As String = If(String.IsNullOrEmpty(Data.Expire), C.Expire, Data.Expire)
                Why = Ledger.CheckCard(C.PAN, Expire, CVV)
                If Why = "" Then C.Expire = Expire
                Return Why
            End If
            Dim PAN As String = Data.PAN, ExpDate As String = Data.Expire
            Dim Track2 As String = If(Data.Track2Data, "").Trim(";"c, "?"c)
            Dim Track1 As String = If(Data.Track1Data, "").Trim("%"c, "?"c)
            If Track1.Contains("^") Then
                Dim F() As String = Track1.Split("^"c)
                PAN = F(0).TrimStart("B"c, "b"c).Trim
                Dim Names() As String = F(1).Split("/"c)
                Name = If(Names.Length > 1, Names(1).Trim & " ", "") & Names(0).Trim
                If F.Length > 2 AndAlso F(2).Length >= 4 Then ExpDate = F(2).Substring(2, 2) & F(2).Substring(0, 2)
            End If
            If Track2.Contains("=") Then
                Dim F() As String = Track2.Split("="c)
                PAN = F(0).Trim
                If F(1).Length >= 4 Then ExpDate = F(1).Substring(2, 2) & F(1).Substring(0, 2)
            End If
            Why = Ledger.CheckCard(PAN, ExpDate, CVV)
            If Why = "" Then C = Ledger.Vault(PAN, ExpDate, Name)
            Return Why
        End Function

        Private Sub Approve(ByVal T As Transaction, ByVal Capture As Boolean)
            T.Approved = True
            T.Captured = Capture
            T.State = If(Capture, "Captured", "Authorized")
            T.ApprovalCode = Ledger.ApprovalCode()
        End Sub

        Private Function Answer(ByVal T As Transaction, ByVal C As Card, ByVal Why As String, ByVal Asked As Decimal) As TP.Response
            Ledger.Save()
            Dim Reply As New TP.BankcardTransactionResponse With {.TransactionId = T.Id, .TransactionState = TP.TransactionState.Declined}
            If C IsNot Nothing Then
                Reply.MaskedPAN = Ledger.Masked(C.PAN)
                Reply.CardType = CType([Enum].Parse(GetType(TP.TypeCardType), Ledger.CardType(C.PAN)), TP.TypeCardType)
            End If
            If Why = "" Then
                Reply.Status = TP.Status.Successful
                Reply.StatusCode = "00"
                Reply.StatusMessage = If(T.Amount < Asked, "Partially approved", "Approved")
                Reply.ApprovalCode = T.ApprovalCode
                Reply.Amount = T.Amount
                Reply.PaymentAccountDataToken = C.Token
                Reply.CaptureState = If(T.Captured, TP.CaptureState.Captured, TP.CaptureState.ReadyForCapture)
                Reply.TransactionState = If(T.Captured, TP.TransactionState.Captured, TP.TransactionState.Authorized)
            Else
                Reply.Status = TP.Status.Failure
                Select Case Why
                    Case "Insufficient funds" : Reply.StatusCode = "51"
                    Case "Expired card" : Reply.StatusCode = "54"
                    Case "Invalid card number" : Reply.StatusCode = "14"
                    Case "CVV mismatch" : Reply.StatusCode = "N7"
                    Case Else : Reply.StatusCode = "05"
                End Select
                Reply.StatusMessage = "Declined - " & Why
            End If
            Return Reply
        End Function

        Public Function QueryAccount(ByVal sessionToken As String, ByVal transaction As TP.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.QueryAccount
            Throw NotOffered()
        End Function

        Public Function Verify(ByVal sessionToken As String, ByVal transaction As TP.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.Verify
            Throw NotOffered()
        End Function

        Public Function Adjust(ByVal sessionToken As String, ByVal differenceData As TP.Adjust, ByVal applicationProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.Adjust
            Throw NotOffered()
        End Function

        Public Function Capture(ByVal sessionToken As String, ByVal differenceData As TP.Capture, ByVal applicationProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.Capture
            Throw NotOffered()
        End Function

        Public Function CaptureAll(ByVal sessionToken As String, ByVal differenceData() As TP.Capture, ByVal batchIds() As String, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String, ByVal forceClose As Boolean) As TP.Response() Implements TP.ICwsTransactionProcessing.CaptureAll
            Throw NotOffered()
        End Function

        Public Function CaptureAllAsync(ByVal sessionToken As String, ByVal differenceData() As TP.Capture, ByVal batchIds() As String, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String, ByVal forceClose As Boolean) As TP.Response Implements TP.ICwsTransactionProcessing.CaptureAllAsync
            Throw NotOffered()
        End Function

        Public Function CaptureSelective(ByVal sessionToken As String, ByVal transactionIds() As String, ByVal differenceData() As TP.Capture, ByVal applicationProfileId As String, ByVal workflowId As String) As TP.Response() Implements TP.ICwsTransactionProcessing.CaptureSelective
            Throw NotOffered()
        End Function

        Public Function CaptureSelectiveAsync(ByVal sessionToken As String, ByVal transactionIds() As String, ByVal differenceData() As TP.Capture, ByVal applicationProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.CaptureSelectiveAsync
            Throw NotOffered()
        End Function

        Public Function Acknowledge(ByVal sessionToken As String, ByVal transactionId As String, ByVal applicationProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.Acknowledge
            Throw NotOffered()
        End Function

        Public Function RequestTransaction(ByVal sessionToken As String, ByVal merchantProfileId As String, ByVal tenderData As TP.TransactionTenderData) As TP.Response() Implements TP.ICwsTransactionProcessing.RequestTransaction
            Throw NotOffered()
        End Function

        Public Function ManageAccount(ByVal sessionToken As String, ByVal transaction As TP.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.ManageAccount
            Throw NotOffered()
        End Function

        Public Function ManageAccountById(ByVal sessionToken As String, ByVal differenceData As TP.Manage, ByVal applicationProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.ManageAccountById
            Throw NotOffered()
        End Function

        Public Function Disburse(ByVal sessionToken As String, ByVal transaction As TP.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.Disburse
            Throw NotOffered()
        End Function

        Public Function Resubmit(ByVal sessionToken As String, ByVal transaction As TP.Resubmit1, ByVal applicationProfileId As String, ByVal workflowId As String) As TP.Response Implements TP.ICwsTransactionProcessing.Resubmit
            Throw NotOffered()
        End Function
    End Class

    ''' <summary>The transaction query: a summary of each transaction the parameters select.</summary>
    Public Class TransactionManagement
        Implements DS.ITMSOperations

        ''' <summary>
        ''' includeRelated is ignored in this stub, so related transactions are never added to the
        ''' summaries, unlike the real query when it is true.
        ''' </summary>
        Public Function QueryTransactionsSummary(ByVal sessionToken As String, ByVal queryTransactionsParameters As DS.QueryTransactionsParameters, ByVal includeRelated As Boolean, ByVal pagingParameters As DS.PagingParameters) As DS.SummaryDetail() Implements DS.ITMSOperations.QueryTransactionsSummary
            SyncLock Ledger.Lock
                Dim Why As String = Ledger.CheckSession(sessionToken)
                If Why.Contains("expired") Then Throw New FaultException(Of DS.ExpiredTokenFault)(New DS.ExpiredTokenFault, Why)
                If Why <> "" Then Throw New FaultException(Of DS.InvalidTokenFault)(New DS.InvalidTokenFault, Why)
                Dim P As DS.QueryTransactionsParameters = If(queryTransactionsParameters, New DS.QueryTransactionsParameters)
                Dim Found As IEnumerable(Of Transaction) = Ledger.Data.Transactions
                If P.MerchantProfileIds IsNot Nothing AndAlso P.MerchantProfileIds.Length > 0 Then Found = Found.Where(Function(T) P.MerchantProfileIds.Contains(T.ProfileId))
                If P.ServiceIds IsNot Nothing AndAlso P.ServiceIds.Length > 0 Then Found = Found.Where(Function(T) P.ServiceIds.Contains(T.ServiceId))
                If P.CaptureStates IsNot Nothing AndAlso P.CaptureStates.Length > 0 Then Found = Found.Where(Function(T) P.CaptureStates.Contains(CaptureState(T)))
                If P.TransactionDateRange IsNot Nothing Then
                    Dim First As Date = P.TransactionDateRange.StartDateTime.ToUniversalTime, Last As Date = P.TransactionDateRange.EndDateTime.ToUniversalTime
                    Found = Found.Where(Function(T) T.[When].ToUniversalTime >= First And T.[When].ToUniversalTime < Last)
                End If
                Dim Size As Integer = 50, Page As Integer = 0
                If pagingParameters IsNot Nothing Then
                    If pagingParameters.PageSize > 0 Then Size = pagingParameters.PageSize
                    Page = Math.Max(0, pagingParameters.Page)
                End If
                Return Found.OrderBy(Function(T) T.[When]).Skip(Page * Size).Take(Size).Select(AddressOf Summary).ToArray
            End SyncLock
        End Function

        Private Function CaptureState(ByVal T As Transaction) As DS.CaptureState
            If T.Captured Then Return DS.CaptureState.Captured
            If T.State = "Authorized" Then Return DS.CaptureState.ReadyForCapture
            Return DS.CaptureState.NotSet
        End Function

        Private Function Summary(ByVal T As Transaction) As DS.SummaryDetail
            Dim C As Card = If(Ledger.FindCard(T.Token), New Card)
            Dim Info As New DS.TransactionInformation With {
                .TransactionId = T.Id, .Amount = T.Amount, .ApprovalCode = T.ApprovalCode, .MerchantProfileId = T.ProfileId, .ServiceId = T.ServiceId,
                .MaskedPAN = Ledger.Masked(C.PAN), .CaptureState = CaptureState(T), .CapturedAmount = If(T.Captured, T.Amount, 0D),
                .Status = If(T.Approved, DS.Status.Successful, DS.Status.Failure),
                .TransactionState = CType([Enum].Parse(GetType(DS.TransactionState), T.State), DS.TransactionState),
                .TransactionTimestamp = T.[When],
                .BankcardData = New DS.BankcardData With {.CardType = Ledger.CardType(If(C.PAN, "")), .CardholderName = C.Name, .Expire = C.Expire},
                .TransactionClassTypePair = New DS.TransactionClassTypePair With {.TransactionClass = "Bankcard", .TransactionType = T.Kind}}
            Return New DS.SummaryDetail With {.TransactionInformation = Info}
        End Function

        Public Function QueryBatch(ByVal sessionToken As String, ByVal queryBatchParameters As DS.QueryBatchParameters, ByVal pagingParameters As DS.PagingParameters) As DS.BatchDetailData() Implements DS.ITMSOperations.QueryBatch
            Throw NotOffered()
        End Function

        Public Function QueryTransactionFamilies(ByVal sessionToken As String, ByVal queryTransactionsParameters As DS.QueryTransactionsParameters, ByVal pagingParameters As DS.PagingParameters) As DS.FamilyDetail() Implements DS.ITMSOperations.QueryTransactionFamilies
            Throw NotOffered()
        End Function

        Public Function QueryTransactionsDetail(ByVal sessionToken As String, ByVal queryTransactionsParameters As DS.QueryTransactionsParameters, ByVal transactionDetailFormat As DS.TransactionDetailFormat, ByVal includeRelated As Boolean, ByVal pagingParameters As DS.PagingParameters) As DS.TransactionDetail() Implements DS.ITMSOperations.QueryTransactionsDetail
            Throw NotOffered()
        End Function
    End Class

End Namespace
