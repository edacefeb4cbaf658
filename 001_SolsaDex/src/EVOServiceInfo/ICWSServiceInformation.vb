' Declares the service contract for a remote service-information endpoint: twenty-three
' synchronous operations that System.ServiceModel turns into SOAP request and reply messages,
' dispatched by their Action strings and carrying the typed faults each operation lists. The
' operations group by their credential argument. Five take an identityToken, five take a
' serviceKey with a username and password, and twelve take a sessionToken plus service,
' merchant-profile or application-data arguments. Ping alone takes a single request object. The
' interface holds no state; a channel or client proxy built on it carries each call. Option Strict
' Off permits late binding and implicit narrowing in this file, though the interface body uses
' neither.
Option Strict Off
Option Explicit On


Namespace EVOServiceInfo
    
    ''' <summary>
    ''' The contract Namespace sets the XML namespace of each request and reply body, so it must
    ''' equal the namespace the server publishes or the messages will not match. ConfigurationName
    ''' is the key that a client endpoint's contract setting must name. Renaming the interface
    ''' leaves this key unchanged, but editing the string breaks the lookup of configured endpoints.
    ''' Each FaultContract below has a Name and Namespace that must agree with the fault details the
    ''' server sends. A fault that matches none of an operation's declared types reaches the caller
    ''' as a plain FaultException rather than FaultException(Of T).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation", ConfigurationName:="EVOServiceInfo.ICWSServiceInformation")>  _
    Public Interface ICWSServiceInformation
        
        ''' <summary>
        ''' Ping is the only operation that takes one request object and returns a wrapper type,
        ''' PingRequest in and PingResponse1 out. Its Action path sits under
        ''' IExternallyFacingStandardOperations rather than under this interface's own prefix, so
        ''' dispatch depends on that exact string and not on the method name. It declares no
        ''' FaultContract, so any fault the server returns surfaces only as an untyped
        ''' FaultException. That makes it the one call here with no typed failure path. A caller
        ''' that wants to tell failures apart must inspect the fault code or reason text itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/Ipc.General.WCF.Contracts.Common/IExternallyFacingStanda"& _ 
            "rdOperations/Ping", ReplyAction:="http://schemas.evosnap.com/Ipc.General.WCF.Contracts.Common/IExternallyFacingStanda"& _ 
            "rdOperations/PingResponse")>  _
        Function Ping(ByVal request As PingRequest) As PingResponse1
        
        ''' <summary>
        ''' Takes an identityToken and returns a String. Its five faults mix four types from the
        ''' identity fault namespace (STSUnavailableFault, ExpiredTokenFault, InvalidTokenFault,
        ''' AuthenticationFault) with CWSFault from the service-information fault namespace. Each
        ''' Action is split across lines with &amp; _, and the pieces join into one constant. For
        ''' example, "…/SignOnW" &amp; "ithToken" yields a path ending in SignOnWithToken, so edits
        ''' must keep the joined text unchanged. Each fault Action follows one pattern: the
        ''' operation Action, then the fault Name, then "Fault", giving SignOnWithToken +
        ''' STSUnavailableFault + Fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithToken", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithTokenResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(STSUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithTokenSTSUnavailableFaultFault", Name:="STSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithTokenCWSFaultFault", Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithTokenExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithTokenInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithTokenAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Function SignOnWithToken(ByVal identityToken As String) As String
        
        ''' <summary>
        ''' Of the twelve operations keyed by sessionToken, this is the only one that does not
        ''' declare CWSValidationResultFault, leaving five typed faults. It takes no argument
        ''' besides the token, so the reply cannot be narrowed from the client side; the whole
        ''' ServiceInformation object comes back in one message. A validation-style failure from the
        ''' server would therefore not map to a typed fault here. It would arrive as a plain
        ''' FaultException, which callers catching FaultException(Of CWSValidationResultFault) would
        ''' not intercept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetServ"& _ 
            "iceInformation", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetServ"& _ 
            "iceInformationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetServ"& _ 
            "iceInformationInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetServ"& _ 
            "iceInformationExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetServ"& _ 
            "iceInformationAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSServiceInformationUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetServ"& _ 
            "iceInformationCWSServiceInformationUnavailableFaultFault", Name:="CWSServiceInformationUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetServ"& _ 
            "iceInformationCWSFaultFault", Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults")>  _
        Function GetServiceInformation(ByVal sessionToken As String) As ServiceInformation
        
        ''' <summary>
        ''' Declares the six faults shared by every sessionToken operation except
        ''' GetServiceInformation: AuthenticationFault, CWSServiceInformationUnavailableFault,
        ''' CWSValidationResultFault, CWSFault, ExpiredTokenFault and InvalidTokenFault. The
        ''' applicationData argument is serialized into the request body. Any change the server
        ''' makes to its copy does not flow back into the caller's object; only the returned String
        ''' carries information back. The order of the FaultContract attributes has no effect on
        ''' matching, which goes by Name and Namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveAppl"& _ 
            "icationData", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveAppl"& _ 
            "icationDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveAppl"& _ 
            "icationDataAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSServiceInformationUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveAppl"& _ 
            "icationDataCWSServiceInformationUnavailableFaultFault", Name:="CWSServiceInformationUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveAppl"& _ 
            "icationDataCWSValidationResultFaultFault", Name:="CWSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveAppl"& _ 
            "icationDataCWSFaultFault", Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveAppl"& _ 
            "icationDataExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveAppl"& _ 
            "icationDataInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Function SaveApplicationData(ByVal sessionToken As String, ByVal applicationData As ApplicationData) As String
        
        ''' <summary>
        ''' Takes the same two Strings, in the same order, as DeleteApplicationData, so the same
        ''' applicationProfileId can be passed to either without reordering. It returns a fresh
        ''' ApplicationData deserialized from the reply. That object is not linked to any instance
        ''' earlier sent through SaveApplicationData, so changing it locally changes nothing on the
        ''' server until it is saved again. Its six declared faults are the same set as
        ''' SaveApplicationData's, listed in a different order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAppl"& _ 
            "icationData", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAppl"& _ 
            "icationDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAppl"& _ 
            "icationDataInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAppl"& _ 
            "icationDataCWSValidationResultFaultFault", Name:="CWSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAppl"& _ 
            "icationDataCWSFaultFault", Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAppl"& _ 
            "icationDataExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAppl"& _ 
            "icationDataAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSServiceInformationUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAppl"& _ 
            "icationDataCWSServiceInformationUnavailableFaultFault", Name:="CWSServiceInformationUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults")>  _
        Function GetApplicationData(ByVal sessionToken As String, ByVal applicationProfileId As String) As ApplicationData
        
        ''' <summary>
        ''' A Sub, but not one-way: the contract leaves IsOneWay unset and gives a ReplyAction. The
        ''' call therefore blocks until the reply message arrives, and a failure reaches the caller
        ''' as one of the six declared faults rather than being lost. Completing without an
        ''' exception is the only success signal, since nothing is returned. Retrying after a
        ''' timeout is the caller's choice; the contract itself carries no marker that the delete
        ''' happened before the timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "ApplicationData", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "ApplicationDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "ApplicationDataAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSServiceInformationUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "ApplicationDataCWSServiceInformationUnavailableFaultFault", Name:="CWSServiceInformationUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "ApplicationDataCWSValidationResultFaultFault", Name:="CWSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "ApplicationDataInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "ApplicationDataCWSFaultFault", Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "ApplicationDataExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Sub DeleteApplicationData(ByVal sessionToken As String, ByVal applicationProfileId As String)
        
        ''' <summary>
        ''' Parameter order here is sessionToken, serviceId, merchantProfileId, tenderType.
        ''' GetMerchantProfile and DeleteMerchantProfile instead put merchantProfileId before
        ''' serviceId. Both are String, so passing them in the other operations' order compiles and
        ''' only misbehaves at run time. The Boolean result is a value type, so a missing value in
        ''' the reply cannot surface as Nothing. It declares the same six faults as the other
        ''' sessionToken operations except GetServiceInformation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/IsMercha"& _ 
            "ntProfileInitialized", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/IsMercha"& _ 
            "ntProfileInitializedResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/IsMercha"& _ 
            "ntProfileInitializedAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/IsMercha"& _ 
            "ntProfileInitializedCWSFaultFault", Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/IsMercha"& _ 
            "ntProfileInitializedCWSValidationResultFaultFault", Name:="CWSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/IsMercha"& _ 
            "ntProfileInitializedExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/IsMercha"& _ 
            "ntProfileInitializedInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSServiceInformationUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/IsMercha"& _ 
            "ntProfileInitializedCWSServiceInformationUnavailableFaultFault", Name:="CWSServiceInformationUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults")>  _
        Function IsMerchantProfileInitialized(ByVal sessionToken As String, ByVal serviceId As String, ByVal merchantProfileId As String, ByVal tenderType As TenderType) As Boolean
        
        ''' <summary>
        ''' Filters by serviceId and tenderType rather than by profile id, and returns an array of
        ''' MerchantProfile deserialized from the reply. The result may hold zero elements, so check
        ''' its length, and guard against Nothing, before indexing. The argument list matches
        ''' GetMerchantProfileIds exactly. A call site can therefore switch between fetching full
        ''' profiles and fetching ids alone without changing its arguments, only its result type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfiles", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSServiceInformationUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesCWSServiceInformationUnavailableFaultFault", Name:="CWSServiceInformationUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesCWSValidationResultFaultFault", Name:="CWSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesCWSFaultFault", Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults")>  _
        Function GetMerchantProfiles(ByVal sessionToken As String, ByVal serviceId As String, ByVal tenderType As TenderType) As MerchantProfile()
        
        ''' <summary>
        ''' Same sessionToken, serviceId and tenderType arguments as GetMerchantProfiles, but the
        ''' reply is a String array instead of full MerchantProfile objects, so less data crosses
        ''' the wire. Each id it returns is a value that can be passed as merchantProfileId to
        ''' GetMerchantProfile, DeleteMerchantProfile, IsMerchantProfileInitialized or
        ''' GetMerchantProfilesByProfileId, minding their differing parameter orders. It declares
        ''' the usual six sessionToken faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileIds", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileIdsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSServiceInformationUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileIdsCWSServiceInformationUnavailableFaultFault", Name:="CWSServiceInformationUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileIdsAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileIdsCWSValidationResultFaultFault", Name:="CWSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileIdsCWSFaultFault", Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileIdsExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileIdsInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Function GetMerchantProfileIds(ByVal sessionToken As String, ByVal serviceId As String, ByVal tenderType As TenderType) As String()
        
        ''' <summary>
        ''' The only merchant-profile lookup keyed by merchantProfileId alone, with no serviceId or
        ''' tenderType. It returns an array rather than the single MerchantProfile that
        ''' GetMerchantProfile returns, so one profile id can yield several entries, or none, in the
        ''' reply. Callers should not take element zero without checking the length first. Its fault
        ''' list is the same six types as the neighbouring sessionToken operations, declared in a
        ''' different order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesByProfileId", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesByProfileIdResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSServiceInformationUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesByProfileIdCWSServiceInformationUnavailableFaultFault", Name:="CWSServiceInformationUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesByProfileIdInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesByProfileIdCWSValidationResultFaultFault", Name:="CWSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesByProfileIdCWSFaultFault", Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesByProfileIdExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfilesByProfileIdAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Function GetMerchantProfilesByProfileId(ByVal sessionToken As String, ByVal merchantProfileId As String) As MerchantProfile()
        
        ''' <summary>
        ''' Takes merchantProfileId before serviceId, the reverse of IsMerchantProfileInitialized.
        ''' Calling GetMerchantProfile(token, serviceId, profileId, tenderType) compiles, because
        ''' both middle arguments are String, yet sends the values in swapped positions. Unlike
        ''' GetMerchantProfilesByProfileId, it returns one MerchantProfile, narrowed by service and
        ''' tender type as well as id. It declares the same six faults as the other sessionToken
        ''' operations except GetServiceInformation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfile", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSServiceInformationUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileCWSServiceInformationUnavailableFaultFault", Name:="CWSServiceInformationUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileCWSValidationResultFaultFault", Name:="CWSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileCWSFaultFault", Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetMerch"& _ 
            "antProfileExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Function GetMerchantProfile(ByVal sessionToken As String, ByVal merchantProfileId As String, ByVal serviceId As String, ByVal tenderType As TenderType) As MerchantProfile
        
        ''' <summary>
        ''' Its parameter order is identical to GetMerchantProfile's, so a profile just fetched can
        ''' be deleted by passing the same four arguments unchanged. As a Sub with a ReplyAction and
        ''' no IsOneWay setting, it waits for the server's reply. Completing without an exception is
        ''' its only success signal. Failures arrive as one of the six declared faults, with
        ''' CWSValidationResultFault among them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "MerchantProfile", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "MerchantProfileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "MerchantProfileAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSServiceInformationUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "MerchantProfileCWSServiceInformationUnavailableFaultFault", Name:="CWSServiceInformationUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "MerchantProfileCWSValidationResultFaultFault", Name:="CWSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "MerchantProfileCWSFaultFault", Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "MerchantProfileExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delete"& _ 
            "MerchantProfileInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Sub DeleteMerchantProfile(ByVal sessionToken As String, ByVal merchantProfileId As String, ByVal serviceId As String, ByVal tenderType As TenderType)
        
        ''' <summary>
        ''' The whole MerchantProfile array travels in one request, placed after tenderType. Every
        ''' profile in a call is therefore saved under the same serviceId and tenderType; profiles
        ''' for different tender types need separate calls. The elements are serialized into the
        ''' message, so the server's handling does not modify the caller's objects. Nothing is
        ''' returned, and failures arrive only through the six declared faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveMerc"& _ 
            "hantProfiles", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveMerc"& _ 
            "hantProfilesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveMerc"& _ 
            "hantProfilesExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveMerc"& _ 
            "hantProfilesInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveMerc"& _ 
            "hantProfilesCWSValidationResultFaultFault", Name:="CWSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSServiceInformationUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveMerc"& _ 
            "hantProfilesCWSServiceInformationUnavailableFaultFault", Name:="CWSServiceInformationUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveMerc"& _ 
            "hantProfilesCWSFaultFault", Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SaveMerc"& _ 
            "hantProfilesAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Sub SaveMerchantProfiles(ByVal sessionToken As String, ByVal serviceId As String, ByVal tenderType As TenderType, ByVal merchantProfiles() As MerchantProfile)
        
        ''' <summary>
        ''' The only sign-on here that returns a TokenResponse object rather than a String. It takes
        ''' a serviceKey, username and password instead of any token, and none of its six faults
        ''' concern tokens or CWS. It declares PasswordExpiredFault, AuthenticationFault,
        ''' STSUnavailableFault, OneTimePasswordFault, BadAttemptThresholdExceededFault and
        ''' LockedByAdminFault. Each fault is distinct, so a caller can tell an expired password
        ''' from a locked account by which FaultException(Of T) it catches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithUsernamePassword", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithUsernamePasswordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PasswordExpiredFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithUsernamePasswordPasswordExpiredFaultFault", Name:="PasswordExpiredFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithUsernamePasswordAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(STSUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithUsernamePasswordSTSUnavailableFaultFault", Name:="STSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(OneTimePasswordFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithUsernamePasswordOneTimePasswordFaultFault", Name:="OneTimePasswordFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(BadAttemptThresholdExceededFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithUsernamePasswordBadAttemptThresholdExceededFaultFault", Name:="BadAttemptThresholdExceededFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(LockedByAdminFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnW"& _ 
            "ithUsernamePasswordLockedByAdminFaultFault", Name:="LockedByAdminFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Function SignOnWithUsernamePassword(ByVal serviceKey As String, ByVal username As String, ByVal password As String) As TokenResponse
        
        ''' <summary>
        ''' Shares the serviceKey, userName, password prefix with ChangeUsername, ChangeEmail and
        ''' GetPasswordExpiration; the fourth String is the new value. This is the only operation
        ''' that declares PasswordInvalidFault. It also declares SendEmailFault, which
        ''' ChangeUsername and ChangeEmail list as well. Password and newPassword are both String,
        ''' so swapping them compiles without warning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "Password", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "PasswordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SendEmailFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "PasswordSendEmailFaultFault", Name:="SendEmailFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(STSUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "PasswordSTSUnavailableFaultFault", Name:="STSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "PasswordAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PasswordInvalidFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "PasswordPasswordInvalidFaultFault", Name:="PasswordInvalidFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UserNotFoundFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "PasswordUserNotFoundFaultFault", Name:="UserNotFoundFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Sub ChangePassword(ByVal serviceKey As String, ByVal userName As String, ByVal password As String, ByVal newPassword As String)
        
        ''' <summary>
        ''' Declares four faults: SendEmailFault, UserNotFoundFault, STSUnavailableFault and
        ''' AuthenticationFault. It has neither PasswordInvalidFault nor InvalidEmailFault, so a
        ''' server rejection of the new username that fits no declared type reaches the caller as an
        ''' untyped FaultException. Its parameters follow the same order as ChangePassword and
        ''' ChangeEmail. As a two-way Sub, it returns only after the reply arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "Username", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "UsernameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SendEmailFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "UsernameSendEmailFaultFault", Name:="SendEmailFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UserNotFoundFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "UsernameUserNotFoundFaultFault", Name:="UserNotFoundFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(STSUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "UsernameSTSUnavailableFaultFault", Name:="STSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "UsernameAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Sub ChangeUsername(ByVal serviceKey As String, ByVal userName As String, ByVal password As String, ByVal newUsername As String)
        
        ''' <summary>
        ''' The only operation that declares InvalidEmailFault, so a rejected newEmail can be caught
        ''' as its own FaultException(Of InvalidEmailFault). It also declares SendEmailFault,
        ''' STSUnavailableFault, AuthenticationFault and UserNotFoundFault. The argument order
        ''' matches ChangePassword and ChangeUsername, with the new value last.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "Email", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "EmailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SendEmailFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "EmailSendEmailFaultFault", Name:="SendEmailFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(STSUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "EmailSTSUnavailableFaultFault", Name:="STSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "EmailAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UserNotFoundFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "EmailUserNotFoundFaultFault", Name:="UserNotFoundFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidEmailFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Change"& _ 
            "EmailInvalidEmailFaultFault", Name:="InvalidEmailFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Sub ChangeEmail(ByVal serviceKey As String, ByVal userName As String, ByVal password As String, ByVal newEmail As String)
        
        ''' <summary>
        ''' Declares three faults, the fewest of any operation besides Ping: AuthenticationFault,
        ''' UserNotFoundFault and STSUnavailableFault. It returns a Date, a value type, so the
        ''' result can never be Nothing. An absent expiry could not be told apart from a real date
        ''' through this signature alone. It takes the same three leading credential arguments as
        ''' the Change operations, without a fourth value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetPassw"& _ 
            "ordExpiration", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetPassw"& _ 
            "ordExpirationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetPassw"& _ 
            "ordExpirationAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(UserNotFoundFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetPassw"& _ 
            "ordExpirationUserNotFoundFaultFault", Name:="UserNotFoundFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(STSUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetPassw"& _ 
            "ordExpirationSTSUnavailableFaultFault", Name:="STSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Function GetPasswordExpiration(ByVal serviceKey As String, ByVal userName As String, ByVal password As String) As Date
        
        ''' <summary>
        ''' As a Sub with no return value, the only typed way for this call to report an outcome
        ''' other than plain completion is one of its six faults. CWSValidationResultFault is the
        ''' one among them that names validation. Its serviceId, tenderType argument order matches
        ''' SaveMerchantProfiles, but it takes one MerchantProfile rather than an array. A caller
        ''' checking several profiles therefore makes one request per profile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Valida"& _ 
            "teMerchantProfile", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Valida"& _ 
            "teMerchantProfileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Valida"& _ 
            "teMerchantProfileExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Valida"& _ 
            "teMerchantProfileCWSFaultFault", Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSServiceInformationUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Valida"& _ 
            "teMerchantProfileCWSServiceInformationUnavailableFaultFault", Name:="CWSServiceInformationUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Valida"& _ 
            "teMerchantProfileInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Valida"& _ 
            "teMerchantProfileAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(CWSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Valida"& _ 
            "teMerchantProfileCWSValidationResultFaultFault", Name:="CWSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Faults")>  _
        Sub ValidateMerchantProfile(ByVal sessionToken As String, ByVal serviceId As String, ByVal tenderType As TenderType, ByVal merchantProfile As MerchantProfile)
        
        ''' <summary>
        ''' Takes only an identityToken and returns an array of ClaimMetaData. Its five faults
        ''' include SystemFault, which is declared only here and on GetClaims, SignOnAndAddClaims
        ''' and DelegatedSignOn. It also declares STSUnavailableFault, ExpiredTokenFault,
        ''' AuthenticationFault and InvalidTokenFault, all from the identity fault namespace; none
        ''' come from the service-information fault namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAllC"& _ 
            "laims", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAllC"& _ 
            "laimsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(STSUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAllC"& _ 
            "laimsSTSUnavailableFaultFault", Name:="STSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAllC"& _ 
            "laimsExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAllC"& _ 
            "laimsAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAllC"& _ 
            "laimsInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetAllC"& _ 
            "laimsSystemFaultFault", Name:="SystemFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Function GetAllClaims(ByVal identityToken As String) As ClaimMetaData()
        
        ''' <summary>
        ''' Like GetAllClaims, but narrowed by claimNSs, an array of Strings sent in the request. It
        ''' declares the same five faults as GetAllClaims, listed in a different order. The result
        ''' is a ClaimMetaData array, so callers should check its length before indexing. The
        ''' contract attaches no meaning to an empty or absent claimNSs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetClai"& _ 
            "ms", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetClai"& _ 
            "msResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(STSUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetClai"& _ 
            "msSTSUnavailableFaultFault", Name:="STSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetClai"& _ 
            "msInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetClai"& _ 
            "msExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetClai"& _ 
            "msAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/GetClai"& _ 
            "msSystemFaultFault", Name:="SystemFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Function GetClaims(ByVal identityToken As String, ByVal claimNSs() As String) As ClaimMetaData()
        
        ''' <summary>
        ''' Sends a ClaimMetaData array along with the identityToken and returns a String. That is
        ''' the same array type that GetAllClaims and GetClaims return, so their results can be
        ''' passed back in directly. It declares four faults: SystemFault, InvalidTokenFault,
        ''' ExpiredTokenFault and AuthenticationFault. Unlike the two claim lookups, it omits
        ''' STSUnavailableFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnA"& _ 
            "ndAddClaims", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnA"& _ 
            "ndAddClaimsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnA"& _ 
            "ndAddClaimsSystemFaultFault", Name:="SystemFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnA"& _ 
            "ndAddClaimsInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnA"& _ 
            "ndAddClaimsExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/SignOnA"& _ 
            "ndAddClaimsAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Function SignOnAndAddClaims(ByVal identityToken As String, ByVal claims() As ClaimMetaData) As String
        
        ''' <summary>
        ''' Declares the same four faults as SignOnAndAddClaims, in a different order, and also
        ''' returns a String. Its two parameters, identityToken and onBehalfOfServiceKey, are both
        ''' String, so reversing them compiles silently. The serviceKey it takes here belongs to the
        ''' identityToken group, unlike the serviceKey arguments of the five credential operations
        ''' above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delega"& _ 
            "tedSignOn", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delega"& _ 
            "tedSignOnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delega"& _ 
            "tedSignOnInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delega"& _ 
            "tedSignOnExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delega"& _ 
            "tedSignOnAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemFault), Action:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/ICWSServiceInformation/Delega"& _ 
            "tedSignOnSystemFaultFault", Name:="SystemFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Function DelegatedSignOn(ByVal identityToken As String, ByVal onBehalfOfServiceKey As String) As String
        
    End Interface
    
End Namespace
