''' <summary>
''' The card calls of the transaction manager: sign-on, the merchant profiles, sales, the $1
''' authorization that puts a card on file, returns and the captured-transactions query. They go to
''' the card processor through the service references EVOServiceInfo, EvoTransactionProc and
''' EvoDataServices, whose endpoints come from the application configuration. A decline is an
''' answer, not an error: every call returns False with the processor's message and never throws.
''' </summary>
Partial Public Class _transManager

    ' The processor keeps a session for 30 minutes; a new one is asked for after 20.
    Private Const EVOSessionMinutes As Integer = 20

#Region "EVO"

    ''' <summary>
    ''' Signs on again when there is no session token or it is older than 20 minutes. Shows the
    ''' reason when the processor cannot be reached.
    ''' </summary>
    Public Function checkTokenExpire() As Boolean
        Dim Msg As String = ""
        If EVOSignOn(Msg) Then Return True
        MsgBox("Unable to sign on to the card processor." & vbCr & Msg, MsgBoxStyle.Critical, "Credit Card Processing")
        Return False
    End Function

    ''' <summary>
    ''' Reads the processor's bankcard service into oGlobal.EVOServiceID and makes sure a merchant
    ''' profile exists for the card-present and the card-not-present merchant ID.
    ''' </summary>
    Public Function EVOInitializeMerchantProfile(ByVal CardPresentMID As String, ByVal CardNotPresentMID As String) As Boolean
        Dim Msg As String = ""
        Dim Done As Boolean = False
        If Not EVOCall(Function(Info As EVOServiceInfo.CWSServiceInformationClient, Session As String) EVOInitializeProfiles(Info, Session, CardPresentMID, CardNotPresentMID), Done, Msg) Then
            MsgBox("Unable to initialize the merchant profiles." & vbCr & Msg, MsgBoxStyle.Critical, "Initialize Merchant Profile")
            Return False
        End If
        Return Done
    End Function

    ''' <summary>
    ''' Authorizes and captures a payment. A card on file (a Token holding "-") is charged by its
    ''' token, otherwise the card as keyed or swiped (Track1/Track2). Out: the card's token, the
    ''' approval code, the processor's transaction ID, the result text, the amount approved (less
    ''' than asked on a partial approval) and the masked card number.
    ''' </summary>
    Public Function EVOSale(ByVal CardNo As String, ByVal ExpDate As String, ByVal CVV As String, ByVal Amount As Decimal,
                            ByVal Track1 As String, ByVal Track2 As String, ByVal FName As String, ByVal LName As String,
                            ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String,
                            ByRef Token As String, ByRef AuthCode As String, ByRef TransID As String, ByRef Message As String,
                            ByRef ApprovedAmount As Decimal, ByRef MaskedPAN As String) As Boolean
        Dim Sale As EvoTransactionProc.BankcardTransaction = EVOTransaction(CardNo, ExpDate, CVV, Amount, Track1, Track2, FName, LName, Address, City, State, Zip, Token)
        Sale.TransactionData.PartialApprovalCapable = EvoTransactionProc.PartialApprovalSupportType.Capable
        Dim MerchantID As String = EVOMerchantID()
        Dim Resp As EvoTransactionProc.Response = Nothing
        If Not EVOCall(Function(Proc As EvoTransactionProc.CwsTransactionProcessingClient, Session As String) Proc.AuthorizeAndCapture(Session, Sale, oGlobal.EVOApplicationProfileID, MerchantID, oGlobal.EVOServiceID), Resp, Message) Then
            Message = "Result: Error" & vbCr & Message
            Return False
        End If
        Message = "Result: " & Resp.StatusMessage
        Dim Card As EvoTransactionProc.BankcardTransactionResponse = TryCast(Resp, EvoTransactionProc.BankcardTransactionResponse)
        If Resp.Status <> EvoTransactionProc.Status.Successful Or Card Is Nothing Then Return False
        If Card.PaymentAccountDataToken <> "" Then Token = Card.PaymentAccountDataToken
        AuthCode = Card.ApprovalCode
        TransID = Card.TransactionId
        ApprovedAmount = Card.Amount
        MaskedPAN = Card.MaskedPAN
        Return True
    End Function

    ''' <summary>
    ''' Puts a card on file: a $1 (Amount) authorization that returns the card's token and masked
    ''' number, then voided. Code is the approval code and Message the authorization's transaction
    ''' ID; on a decline they are the processor's status code and message.
    ''' </summary>
    Public Function EVOAuthorizeCard(ByVal CardNo As String, ByVal ExpDate As String, ByVal CVV As String, ByVal Amount As Decimal,
                                     ByVal Track1 As String, ByVal Track2 As String, ByVal FName As String, ByVal LName As String,
                                     ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String,
                                     ByRef Token As String, ByRef MaskedPAN As String, ByRef Code As String, ByRef Message As String) As Boolean
        Dim Auth As EvoTransactionProc.BankcardTransaction = EVOTransaction(CardNo, ExpDate, CVV, Amount, Track1, Track2, FName, LName, Address, City, State, Zip, "")
        Dim MerchantID As String = EVOMerchantID()
        Dim Resp As EvoTransactionProc.Response = Nothing
        If Not EVOCall(Function(Proc As EvoTransactionProc.CwsTransactionProcessingClient, Session As String) Proc.Authorize(Session, Auth, oGlobal.EVOApplicationProfileID, MerchantID, oGlobal.EVOServiceID), Resp, Message) Then Return False
        Dim Card As EvoTransactionProc.BankcardTransactionResponse = TryCast(Resp, EvoTransactionProc.BankcardTransactionResponse)
        If Resp.Status <> EvoTransactionProc.Status.Successful Or Card Is Nothing Then
            Code = Resp.StatusCode
            Message = Resp.StatusMessage
            Return False
        End If
        Token = Card.PaymentAccountDataToken
        MaskedPAN = Card.MaskedPAN
        Code = Card.ApprovalCode
        Message = Card.TransactionId

        ' The authorization only proves the card: it is voided so no hold stays on the account.
        Dim Void As New EvoTransactionProc.Undo With {.TransactionId = Card.TransactionId}
        Dim Voided As EvoTransactionProc.Response = Nothing
        EVOCall(Function(Proc As EvoTransactionProc.CwsTransactionProcessingClient, Session As String) Proc.Undo(Session, Void, oGlobal.EVOApplicationProfileID, oGlobal.EVOServiceID), Voided, "")
        If InStr(Token, "-") > 0 Then Return True
        Message = "The processor returned no token for the card."
        Return False
    End Function

    ''' <summary>
    ''' Gives an amount back: against the earlier payment when EVOTransID names one (not "."),
    ''' otherwise to the card or its token. On approval EVOTransID becomes the return's own
    ''' transaction ID and AuthCode its approval code.
    ''' </summary>
    Public Function EVORefund(ByVal CardNo As String, ByVal ExpDate As String, ByVal CVV As String, ByVal Amount As Decimal,
                              ByVal Track1 As String, ByVal Track2 As String, ByVal FName As String, ByVal LName As String,
                              ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String,
                              ByVal Token As String, ByRef AuthCode As String, ByRef EVOTransID As String, ByRef Message As String) As Boolean
        Dim Resp As EvoTransactionProc.Response = Nothing
        Dim Sent As Boolean
        If EVOTransID <> "." And EVOTransID <> "" Then
            Dim Linked As New EvoTransactionProc.[Return] With {.TransactionId = EVOTransID, .Amount = Amount}
            Sent = EVOCall(Function(Proc As EvoTransactionProc.CwsTransactionProcessingClient, Session As String) Proc.ReturnById(Session, Linked, oGlobal.EVOApplicationProfileID, oGlobal.EVOServiceID), Resp, Message)
        Else
            Dim Unlinked As EvoTransactionProc.BankcardTransaction = EVOTransaction(CardNo, ExpDate, CVV, Amount, Track1, Track2, FName, LName, Address, City, State, Zip, Token)
            Dim MerchantID As String = EVOMerchantID()
            Sent = EVOCall(Function(Proc As EvoTransactionProc.CwsTransactionProcessingClient, Session As String) Proc.ReturnUnlinked(Session, Unlinked, oGlobal.EVOApplicationProfileID, MerchantID, oGlobal.EVOServiceID), Resp, Message)
        End If
        If Not Sent Then Return False
        Message = Resp.StatusMessage
        If Resp.Status <> EvoTransactionProc.Status.Successful Then Return False
        Dim Card As EvoTransactionProc.BankcardTransactionResponse = TryCast(Resp, EvoTransactionProc.BankcardTransactionResponse)
        If Card IsNot Nothing Then AuthCode = Card.ApprovalCode
        EVOTransID = Resp.TransactionId
        Return True
    End Function

    ''' <summary>
    ''' The captured transactions the query selects, one row each for the "Transaction" band of the
    ''' captured-transactions grid (RECNO, CUST_NAME, CARD_NO, EXP_DATE, AMOUNT, CARD_TYPE, MERCHID,
    ''' TDATE). A return counts as a negative amount. An empty Token means the manager's own
    ''' session. Pages are read from Paging's page on until one comes back short.
    ''' </summary>
    Public Function queryTransactionsSummary(ByVal Params As EvoDataServices.QueryTransactionsParameters, ByVal Paging As EvoDataServices.PagingParameters, ByVal Token As String) As DataTable
        Dim Table As New DataTable("Transaction")
        Table.Columns.Add("RECNO", GetType(Integer))
        Table.Columns.Add("CUST_NAME", GetType(String))
        Table.Columns.Add("CARD_NO", GetType(String))
        Table.Columns.Add("EXP_DATE", GetType(String))
        Table.Columns.Add("AMOUNT", GetType(Decimal))
        Table.Columns.Add("CARD_TYPE", GetType(String))
        Table.Columns.Add("MERCHID", GetType(String))
        Table.Columns.Add("TDATE", GetType(Date))

        Dim Details() As EvoDataServices.SummaryDetail = Nothing
        Dim Msg As String = ""
        Params.CaptureStates = {EvoDataServices.CaptureState.Captured}
        Do
            If Not EVOCall(Function(Tms As EvoDataServices.TMSOperationsClient, Session As String) Tms.QueryTransactionsSummary(If(Token <> "", Token, Session), Params, False, Paging), Details, Msg) Then
                MsgBox("Unable to retrieve the captured transactions." & vbCr & Msg, MsgBoxStyle.Critical, "Captured Transactions")
                Return Table
            End If
            If Details Is Nothing Then Return Table

            For Each Detail As EvoDataServices.SummaryDetail In Details
                Dim Info As EvoDataServices.TransactionInformation = Detail.TransactionInformation
                If Info Is Nothing OrElse Info.CaptureState <> EvoDataServices.CaptureState.Captured Then Continue For
                Dim Card As EvoDataServices.BankcardData = If(Info.BankcardData, New EvoDataServices.BankcardData)
                Dim Amount As Decimal = Info.Amount
                If Info.TransactionClassTypePair IsNot Nothing AndAlso InStr(Info.TransactionClassTypePair.TransactionType, "Return") = 1 Then Amount = -Amount
                Table.Rows.Add(Table.Rows.Count + 1, Card.CardholderName, Info.MaskedPAN, Card.Expire, Amount, Card.CardType,
                               Info.MerchantProfileId, Info.TransactionTimestamp.ToLocalTime.Date)
            Next
            Paging.Page += 1
        Loop While Details.Length = Paging.PageSize
        Return Table
    End Function

#End Region

#Region "EVO helpers"

    ''' <summary>
    ''' Gets a session token for the identity token when there is none or it is too old.
    ''' </summary>
    Private Function EVOSignOn(ByRef Msg As String) As Boolean
        If oGlobal.EVOSessionToken <> "" And DateDiff(DateInterval.Minute, oGlobal.EVOSessionTokenDT, Now) < EVOSessionMinutes Then Return True
        Dim Info As EVOServiceInfo.CWSServiceInformationClient = Nothing
        Dim Context As Threading.SynchronizationContext = EVOLeaveContext()
        Try
            Info = New EVOServiceInfo.CWSServiceInformationClient
            oGlobal.EVOSessionToken = Info.SignOnWithToken(oGlobal.EVOSnapIdentityToken)
            oGlobal.EVOSessionTokenDT = Now
            Return True
        Catch ex As Exception
            oGlobal.EVOSessionToken = ""
            Msg = ex.Message
            Return False
        Finally
            EVOClose(Info)
            Threading.SynchronizationContext.SetSynchronizationContext(Context)
        End Try
    End Function

    ''' <summary>
    ''' Opens a client of the service, signs on and makes the request with the session token. A
    ''' fault on the first try may mean the processor ended the session: it signs on again and
    ''' asks once more. False with the reason in Msg when the request cannot be made or gets no
    ''' answer.
    ''' </summary>
    Private Function EVOCall(Of TClient As {System.ServiceModel.ICommunicationObject, New}, TResult)(ByVal Request As Func(Of TClient, String, TResult), ByRef Result As TResult, ByRef Msg As String) As Boolean
        Dim Client As TClient = Nothing
        Dim Context As Threading.SynchronizationContext = EVOLeaveContext()
        Try
            Client = New TClient
            For Attempt As Integer = 1 To 2
                If Not EVOSignOn(Msg) Then Return False
                Try
                    Result = Request(Client, oGlobal.EVOSessionToken)
                    If Result IsNot Nothing Then Return True
                    Msg = "The processor gave no answer."
                    Return False
                Catch ex As System.ServiceModel.FaultException When Attempt = 1
                    oGlobal.EVOSessionToken = ""
                End Try
            Next
            Return False
        Catch ex As Exception
            Msg = ex.Message
            Return False
        Finally
            EVOClose(Client)
            Threading.SynchronizationContext.SetSynchronizationContext(Context)
        End Try
    End Function

    ''' <summary>
    ''' Makes the requests that follow run without the forms' synchronization context and returns
    ''' it for the caller to put back. Under Mono the reply to a request made on a form's thread
    ''' is handed to that thread's message loop, which the waiting request blocks, so the request
    ''' times out.
    ''' </summary>
    Private Function EVOLeaveContext() As Threading.SynchronizationContext
        Dim Context As Threading.SynchronizationContext = Threading.SynchronizationContext.Current
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        Return Context
    End Function

    Private Sub EVOClose(ByVal Client As System.ServiceModel.ICommunicationObject)
        If Client Is Nothing Then Exit Sub
        Try
            If Client.State = System.ServiceModel.CommunicationState.Faulted Then Client.Abort() Else Client.Close()
        Catch ex As Exception
            Client.Abort()
        End Try
    End Sub

    Private Function EVOInitializeProfiles(ByVal Info As EVOServiceInfo.CWSServiceInformationClient, ByVal Session As String, ByVal CardPresentMID As String, ByVal CardNotPresentMID As String) As Boolean
        Dim Service As EVOServiceInfo.ServiceInformation = Info.GetServiceInformation(Session)
        If Service Is Nothing OrElse Service.BankcardServices Is Nothing OrElse Service.BankcardServices.Length = 0 Then Return False
        oGlobal.EVOServiceID = Service.BankcardServices(0).ServiceId
        For Each MID As String In {CardPresentMID, CardNotPresentMID}
            If Not Info.IsMerchantProfileInitialized(Session, oGlobal.EVOServiceID, MID, EVOServiceInfo.TenderType.Credit) Then
                Info.SaveMerchantProfiles(Session, oGlobal.EVOServiceID, EVOServiceInfo.TenderType.Credit, {EVOMerchantProfile(MID, MID = CardPresentMID)})
                If Not Info.IsMerchantProfileInitialized(Session, oGlobal.EVOServiceID, MID, EVOServiceInfo.TenderType.Credit) Then Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' The school as merchant, with the defaults of a card-present (swiped, retail) or a
    ''' card-not-present (keyed, mail or phone order) profile.
    ''' </summary>
    Private Function EVOMerchantProfile(ByVal MID As String, ByVal Present As Boolean) As EVOServiceInfo.MerchantProfile
        Dim Defaults As New EVOServiceInfo.BankcardTransactionDataDefaults
        Dim Bankcard As New EVOServiceInfo.BankcardMerchantData
        If Present Then
            Defaults.CustomerPresent = EVOServiceInfo.CustomerPresent.Present
            Defaults.EntryMode = EVOServiceInfo.EntryMode.Swiped
            Bankcard.IndustryType = EVOServiceInfo.IndustryType.Retail
        Else
            Defaults.CustomerPresent = EVOServiceInfo.CustomerPresent.NotPresent
            Defaults.EntryMode = EVOServiceInfo.EntryMode.Keyed
            Bankcard.IndustryType = EVOServiceInfo.IndustryType.MOTO
        End If
        Dim Merchant As New EVOServiceInfo.MerchantProfileMerchantData With {
            .MerchantId = MID, .Name = oGlobal.School.SName, .Phone = oGlobal.School.SPhone, .BankcardMerchantData = Bankcard,
            .Address = New EVOServiceInfo.AddressInfo With {.Street1 = oGlobal.School.SAddress, .City = oGlobal.School.SCity, .PostalCode = oGlobal.School.SZip}}
        Return New EVOServiceInfo.MerchantProfile With {.ProfileId = MID, .ServiceId = oGlobal.EVOServiceID, .MerchantData = Merchant,
            .TransactionData = New EVOServiceInfo.MerchantProfileTransactionData With {.BankcardTransactionDataDefaults = Defaults}}
    End Function

    ''' <summary>
    ''' The merchant profile of the sale: card present (a swipe, or the customer at the desk) or
    ''' not.
    ''' </summary>
    Private Function EVOMerchantID() As String
        If oGlobal.isPresent Then Return oGlobal.EVOMerchantIDCardPresent
        Return oGlobal.EVOMerchantIDCardNotPresent
    End Function

    ''' <summary>
    ''' A bankcard request for Amount. With a token (a card on file) the card number the caller
    ''' holds is only its masked trail and is not sent.
    ''' </summary>
    Private Function EVOTransaction(ByVal CardNo As String, ByVal ExpDate As String, ByVal CVV As String, ByVal Amount As Decimal,
                                    ByVal Track1 As String, ByVal Track2 As String, ByVal FName As String, ByVal LName As String,
                                    ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String,
                                    ByVal Token As String) As EvoTransactionProc.BankcardTransaction
        Dim Tender As New EvoTransactionProc.BankcardTenderData
        If InStr(Token, "-") > 0 Then
            Tender.PaymentAccountDataToken = Token
            Tender.CardData = New EvoTransactionProc.CardData With {.Expire = ExpDate}
        Else
            Tender.CardData = New EvoTransactionProc.CardData With {.PAN = CardNo, .Expire = ExpDate, .Track1Data = Track1, .Track2Data = Track2}
        End If
        If CVV <> "" Then Tender.CardSecurityData = New EvoTransactionProc.CardSecurityData With {.CVData = CVV}

        Dim Billing As New EvoTransactionProc.CustomerInfo With {
            .Name = New EvoTransactionProc.NameInfo With {.First = FName, .Last = LName},
            .Address = New EvoTransactionProc.AddressInfo With {.Street1 = Address, .City = City, .StateProvince = State, .PostalCode = Zip}}
        Dim Data As New EvoTransactionProc.BankcardTransactionData With {.Amount = Amount, .TransactionDateTime = Now}
        If oGlobal.isPresent Then
            Data.CustomerPresent = EvoTransactionProc.CustomerPresent.Present
        Else
            Data.CustomerPresent = EvoTransactionProc.CustomerPresent.NotPresent
        End If
        If Track1 & Track2 <> "" Then
            Data.EntryMode = EvoTransactionProc.EntryMode.Swiped
        Else
            Data.EntryMode = EvoTransactionProc.EntryMode.Keyed
        End If
        Return New EvoTransactionProc.BankcardTransaction With {
            .CustomerData = New EvoTransactionProc.TransactionCustomerData With {.BillingData = Billing},
            .TenderData = Tender, .TransactionData = Data}
    End Function

#End Region

End Class
