' Defines the data contracts, message contracts and client proxy for a service-information
' endpoint reached over WCF. ClaimMetaData describes one claim and nests a ScopeMetaData, and
' arrays of it travel through the GetAllClaims, GetClaims and SignOnAndAddClaims operations.
' PingRequest and PingResponse1 wrap the ping call's message body, and CWSServiceInformationClient
' passes every call to the channel that ClientBase builds, which serializes the arguments and
' deserializes the reply. The data classes share one pattern: each keeps a backing field behind a
' DataMember property whose setter raises PropertyChanged only when the stored value differs. Each
' also has an ExtensionData slot that keeps unrecognised XML elements across a read-then-write
' round trip.
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace EVOServiceInfo

    ''' <summary>
    ''' The DataContractSerializer reads and writes this class through its DataMember properties.
    ''' Because none of them sets Order, they go on the wire alphabetically: ClaimDescription,
    ''' ClaimNS, ClaimScope, ClaimType, ClaimValue.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     DataContractAttribute(Name:="ClaimMetaData", [Namespace]:="http://schemas.datacontract.org/2004/07/EvoSnap.General.Security.Sts.Trust.Ext.DataContracts")> _
    Public Class ClaimMetaData
        Implements IExtensibleDataObject
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Marked NonSerialized, so formatters that walk fields skip the extension data. The data
        ''' contract serializer reaches it through the ExtensionData property instead.
        ''' </summary>
        <Global.System.NonSerializedAttribute()> _
        Private extensionDataField As ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets a field-based formatter read a stream that lacks this field, leaving
        ''' it at its default. The other OptionalField fields in these classes behave the same way.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private ClaimDescriptionField As String

        <OptionalFieldAttribute()> _
        Private ClaimNSField As String

        <OptionalFieldAttribute()> _
        Private ClaimScopeField As ScopeMetaData

        <OptionalFieldAttribute()> _
        Private ClaimTypeField As ClaimTypeEnum

        <OptionalFieldAttribute()> _
        Private ClaimValueField As String

        ''' <summary>
        ''' The serializer fills this with elements that the contract does not define and writes
        ''' them back out, so extra data from a newer peer survives being read into this type and
        ''' sent on.
        ''' </summary>
        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <DataMember()> _
        Public Property ClaimDescription() As String
            Get
                Return Me.ClaimDescriptionField
            End Get
            Set(ByVal value As String)
                ' The test compares references, not text. Assigning a different String instance
                ' with the same characters still stores it and raises PropertyChanged, while
                ' assigning the same instance again raises nothing.
                If Not Object.ReferenceEquals(Me.ClaimDescriptionField, value) Then
                    Me.ClaimDescriptionField = value
                    ' The event is raised after the field is updated, so a handler that reads
                    ' ClaimDescription sees the new value.
                    Me.RaisePropertyChanged("ClaimDescription")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property ClaimNS() As String
            Get
                Return Me.ClaimNSField
            End Get
            Set(ByVal value As String)
                If Not Object.ReferenceEquals(Me.ClaimNSField, value) Then
                    Me.ClaimNSField = value
                    Me.RaisePropertyChanged("ClaimNS")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property ClaimScope() As ScopeMetaData
            Get
                Return Me.ClaimScopeField
            End Get
            Set(ByVal value As ScopeMetaData)
                ' Only replacing the ScopeMetaData instance is reported here. Changes made inside
                ' the current ScopeMetaData raise that object's own PropertyChanged, not this one.
                If Not Object.ReferenceEquals(Me.ClaimScopeField, value) Then
                    Me.ClaimScopeField = value
                    Me.RaisePropertyChanged("ClaimScope")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property ClaimType() As ClaimTypeEnum
            Get
                Return Me.ClaimTypeField
            End Get
            Set(ByVal value As ClaimTypeEnum)
                ' Enum values are compared with Equals, so by underlying value. Assigning the
                ' value already held is ignored.
                If Not Me.ClaimTypeField.Equals(value) Then
                    Me.ClaimTypeField = value
                    Me.RaisePropertyChanged("ClaimType")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property ClaimValue() As String
            Get
                Return Me.ClaimValueField
            End Get
            Set(ByVal value As String)
                If Not Object.ReferenceEquals(Me.ClaimValueField, value) Then
                    Me.ClaimValueField = value
                    Me.RaisePropertyChanged("ClaimValue")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached. Handlers run synchronously on the
        ''' thread that called the setter, before that setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Nested under ClaimMetaData.ClaimScope, it holds a scope's numeric id, its name and an array
    ''' of IdentityTypeEnum values. It follows the same field, property and change-notification
    ''' pattern as ClaimMetaData.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     DataContractAttribute(Name:="ScopeMetaData", [Namespace]:="http://schemas.datacontract.org/2004/07/EvoSnap.General.Security.Sts.Trust.Ext.DataContracts")> _
    Public Class ScopeMetaData
        Implements IExtensibleDataObject
        Implements System.ComponentModel.INotifyPropertyChanged

        <Global.System.NonSerializedAttribute()> _
        Private extensionDataField As ExtensionDataObject

        <OptionalFieldAttribute()> _
        Private AllowableIdentityTypesField() As IdentityTypeEnum

        ''' <summary>
        ''' ScopeIdField is an Integer, so if the element is absent it stays 0, which cannot be told
        ''' apart from an explicit 0.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private ScopeIdField As Integer

        <OptionalFieldAttribute()> _
        Private ScopeNameField As String

        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <DataMember()> _
        Public Property AllowableIdentityTypes() As IdentityTypeEnum()
            Get
                Return Me.AllowableIdentityTypesField
            End Get
            Set(ByVal value As IdentityTypeEnum())
                ' The array is compared by reference. Changing an element in place stores nothing
                ' new and raises no event; only assigning a different array, or Nothing, does.
                If Not Object.ReferenceEquals(Me.AllowableIdentityTypesField, value) Then
                    Me.AllowableIdentityTypesField = value
                    Me.RaisePropertyChanged("AllowableIdentityTypes")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property ScopeId() As Integer
            Get
                Return Me.ScopeIdField
            End Get
            Set(ByVal value As Integer)
                ' Integers are compared by value. For example, setting 5 while ScopeId is already
                ' 5 raises nothing, but setting 6 stores it and raises PropertyChanged for
                ' "ScopeId".
                If Not Me.ScopeIdField.Equals(value) Then
                    Me.ScopeIdField = value
                    Me.RaisePropertyChanged("ScopeId")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property ScopeName() As String
            Get
                Return Me.ScopeNameField
            End Get
            Set(ByVal value As String)
                If Not Object.ReferenceEquals(Me.ScopeNameField, value) Then
                    Me.ScopeNameField = value
                    Me.RaisePropertyChanged("ScopeName")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for the ping call. IsWrapped is True and there are no body members, so the
    ''' request body is just an empty Ping wrapper element.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     MessageContractAttribute(WrapperName:="Ping", WrapperNamespace:="http://schemas.evosnap.com/Ipc.General.WCF.Contracts.Common", IsWrapped:=True)> _
    Public Class PingRequest

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    ''' <summary>
    ''' Response message for the ping call: the PingResponse wrapper element holds one body member,
    ''' PingResult, whose type is the PingResponse data contract in EvoTransactionProc. The trailing
    ''' 1 in this class's name keeps it distinct from that data class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     MessageContractAttribute(WrapperName:="PingResponse", WrapperNamespace:="http://schemas.evosnap.com/Ipc.General.WCF.Contracts.Common", IsWrapped:=True)> _
    Public Class PingResponse1

        ''' <summary>
        ''' Order 0 places PingResult first inside the wrapper, and it is the only body member.
        ''' </summary>
        <MessageBodyMemberAttribute([Namespace]:="http://schemas.evosnap.com/Ipc.General.WCF.Contracts.Common", Order:=0)> _
        Public PingResult As SolsaDex.EvoTransactionProc.PingResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal PingResult As SolsaDex.EvoTransactionProc.PingResponse)
            MyBase.New()
            Me.PingResult = PingResult
        End Sub
    End Class

    ''' <summary>
    ''' ClientBase creates the channel from the endpoint chosen by the constructor. Each contract
    ''' method below hands its arguments to MyBase.Channel unchanged and returns the channel's
    ''' result, so communication errors, timeouts and service faults reach the caller as the
    ''' exceptions the channel throws.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class CWSServiceInformationClient
        Inherits System.ServiceModel.ClientBase(Of SolsaDex.EVOServiceInfo.ICWSServiceInformation)
        Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation

        ''' <summary>
        ''' Takes the client endpoint for ICWSServiceInformation from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' endpointConfigurationName must match the name of a client endpoint in the configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' remoteAddress replaces the address of the named endpoint, while the binding and
        ''' behaviours still come from the configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client entirely in code from the given binding and address, without reading
        ''' endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' This overload takes the raw request wrapper and is hidden from normal IntelliSense. The
        ''' parameterless Ping below is the usual entry point.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Ping(ByVal request As SolsaDex.EVOServiceInfo.PingRequest) As SolsaDex.EVOServiceInfo.PingResponse1 Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.Ping
            Return MyBase.Channel.Ping(request)
        End Function

        ''' <summary>
        ''' Builds an empty PingRequest, sends it through the interface method above, and returns
        ''' only the inner PingResult, unwrapping the message contract for the caller. A reply
        ''' without a PingResult yields Nothing.
        ''' </summary>
        Public Function Ping() As SolsaDex.EvoTransactionProc.PingResponse
            Dim inValue As SolsaDex.EVOServiceInfo.PingRequest = New SolsaDex.EVOServiceInfo.PingRequest()
            ' The cast makes the call resolve to the interface's Ping(PingRequest) rather than to
            ' this parameterless overload.
            Dim retVal As SolsaDex.EVOServiceInfo.PingResponse1 = CType(Me, SolsaDex.EVOServiceInfo.ICWSServiceInformation).Ping(inValue)
            Return retVal.PingResult
        End Function

        ''' <summary>
        ''' SignOnWithToken, SignOnAndAddClaims and DelegatedSignOn each return a String. The
        ''' profile and application-data operations take a sessionToken String, and the proxy stores
        ''' no token between calls, so the caller must pass one to every operation.
        ''' </summary>
        Public Function SignOnWithToken(ByVal identityToken As String) As String Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.SignOnWithToken
            Return MyBase.Channel.SignOnWithToken(identityToken)
        End Function

        Public Function GetServiceInformation(ByVal sessionToken As String) As SolsaDex.EVOServiceInfo.ServiceInformation Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.GetServiceInformation
            Return MyBase.Channel.GetServiceInformation(sessionToken)
        End Function

        ''' <summary>
        ''' The ApplicationData object is serialized as sent, and the String the service returns is
        ''' passed back unchanged.
        ''' </summary>
        Public Function SaveApplicationData(ByVal sessionToken As String, ByVal applicationData As SolsaDex.EVOServiceInfo.ApplicationData) As String Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.SaveApplicationData
            Return MyBase.Channel.SaveApplicationData(sessionToken, applicationData)
        End Function

        Public Function GetApplicationData(ByVal sessionToken As String, ByVal applicationProfileId As String) As SolsaDex.EVOServiceInfo.ApplicationData Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.GetApplicationData
            Return MyBase.Channel.GetApplicationData(sessionToken, applicationProfileId)
        End Function

        Public Sub DeleteApplicationData(ByVal sessionToken As String, ByVal applicationProfileId As String) Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.DeleteApplicationData
            MyBase.Channel.DeleteApplicationData(sessionToken, applicationProfileId)
        End Sub

        ''' <summary>
        ''' tenderType is a TenderType value that the channel serializes with the other arguments.
        ''' </summary>
        Public Function IsMerchantProfileInitialized(ByVal sessionToken As String, ByVal serviceId As String, ByVal merchantProfileId As String, ByVal tenderType As SolsaDex.EVOServiceInfo.TenderType) As Boolean Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.IsMerchantProfileInitialized
            Return MyBase.Channel.IsMerchantProfileInitialized(sessionToken, serviceId, merchantProfileId, tenderType)
        End Function

        Public Function GetMerchantProfiles(ByVal sessionToken As String, ByVal serviceId As String, ByVal tenderType As SolsaDex.EVOServiceInfo.TenderType) As SolsaDex.EVOServiceInfo.MerchantProfile() Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.GetMerchantProfiles
            Return MyBase.Channel.GetMerchantProfiles(sessionToken, serviceId, tenderType)
        End Function

        Public Function GetMerchantProfileIds(ByVal sessionToken As String, ByVal serviceId As String, ByVal tenderType As SolsaDex.EVOServiceInfo.TenderType) As String() Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.GetMerchantProfileIds
            Return MyBase.Channel.GetMerchantProfileIds(sessionToken, serviceId, tenderType)
        End Function

        Public Function GetMerchantProfilesByProfileId(ByVal sessionToken As String, ByVal merchantProfileId As String) As SolsaDex.EVOServiceInfo.MerchantProfile() Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.GetMerchantProfilesByProfileId
            Return MyBase.Channel.GetMerchantProfilesByProfileId(sessionToken, merchantProfileId)
        End Function

        Public Function GetMerchantProfile(ByVal sessionToken As String, ByVal merchantProfileId As String, ByVal serviceId As String, ByVal tenderType As SolsaDex.EVOServiceInfo.TenderType) As SolsaDex.EVOServiceInfo.MerchantProfile Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.GetMerchantProfile
            Return MyBase.Channel.GetMerchantProfile(sessionToken, merchantProfileId, serviceId, tenderType)
        End Function

        Public Sub DeleteMerchantProfile(ByVal sessionToken As String, ByVal merchantProfileId As String, ByVal serviceId As String, ByVal tenderType As SolsaDex.EVOServiceInfo.TenderType) Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.DeleteMerchantProfile
            MyBase.Channel.DeleteMerchantProfile(sessionToken, merchantProfileId, serviceId, tenderType)
        End Sub

        ''' <summary>
        ''' The whole merchantProfiles array is sent in a single call, together with the serviceId
        ''' and tenderType it is grouped under.
        ''' </summary>
        Public Sub SaveMerchantProfiles(ByVal sessionToken As String, ByVal serviceId As String, ByVal tenderType As SolsaDex.EVOServiceInfo.TenderType, ByVal merchantProfiles() As SolsaDex.EVOServiceInfo.MerchantProfile) Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.SaveMerchantProfiles
            MyBase.Channel.SaveMerchantProfiles(sessionToken, serviceId, tenderType, merchantProfiles)
        End Sub

        ''' <summary>
        ''' Unlike the token-based sign-ons, this one takes a service key, a username and a
        ''' password, and it returns a TokenResponse object instead of a bare String.
        ''' </summary>
        Public Function SignOnWithUsernamePassword(ByVal serviceKey As String, ByVal username As String, ByVal password As String) As SolsaDex.EVOServiceInfo.TokenResponse Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.SignOnWithUsernamePassword
            Return MyBase.Channel.SignOnWithUsernamePassword(serviceKey, username, password)
        End Function

        ''' <summary>
        ''' ChangePassword, ChangeUsername and ChangeEmail all take the current service key,
        ''' username and password, plus the new value, and return nothing.
        ''' </summary>
        Public Sub ChangePassword(ByVal serviceKey As String, ByVal userName As String, ByVal password As String, ByVal newPassword As String) Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.ChangePassword
            MyBase.Channel.ChangePassword(serviceKey, userName, password, newPassword)
        End Sub

        Public Sub ChangeUsername(ByVal serviceKey As String, ByVal userName As String, ByVal password As String, ByVal newUsername As String) Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.ChangeUsername
            MyBase.Channel.ChangeUsername(serviceKey, userName, password, newUsername)
        End Sub

        Public Sub ChangeEmail(ByVal serviceKey As String, ByVal userName As String, ByVal password As String, ByVal newEmail As String) Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.ChangeEmail
            MyBase.Channel.ChangeEmail(serviceKey, userName, password, newEmail)
        End Sub

        Public Function GetPasswordExpiration(ByVal serviceKey As String, ByVal userName As String, ByVal password As String) As Date Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.GetPasswordExpiration
            Return MyBase.Channel.GetPasswordExpiration(serviceKey, userName, password)
        End Function

        Public Sub ValidateMerchantProfile(ByVal sessionToken As String, ByVal serviceId As String, ByVal tenderType As SolsaDex.EVOServiceInfo.TenderType, ByVal merchantProfile As SolsaDex.EVOServiceInfo.MerchantProfile) Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.ValidateMerchantProfile
            MyBase.Channel.ValidateMerchantProfile(sessionToken, serviceId, tenderType, merchantProfile)
        End Sub

        ''' <summary>
        ''' Both claim queries return arrays of ClaimMetaData. Each element's ClaimScope and its
        ''' AllowableIdentityTypes array are deserialized along with it.
        ''' </summary>
        Public Function GetAllClaims(ByVal identityToken As String) As SolsaDex.EVOServiceInfo.ClaimMetaData() Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.GetAllClaims
            Return MyBase.Channel.GetAllClaims(identityToken)
        End Function

        Public Function GetClaims(ByVal identityToken As String, ByVal claimNSs() As String) As SolsaDex.EVOServiceInfo.ClaimMetaData() Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.GetClaims
            Return MyBase.Channel.GetClaims(identityToken, claimNSs)
        End Function

        ''' <summary>
        ''' Each ClaimMetaData in claims is serialized through its DataMember properties, including
        ''' any ExtensionData it picked up when it was read.
        ''' </summary>
        Public Function SignOnAndAddClaims(ByVal identityToken As String, ByVal claims() As SolsaDex.EVOServiceInfo.ClaimMetaData) As String Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.SignOnAndAddClaims
            Return MyBase.Channel.SignOnAndAddClaims(identityToken, claims)
        End Function

        Public Function DelegatedSignOn(ByVal identityToken As String, ByVal onBehalfOfServiceKey As String) As String Implements SolsaDex.EVOServiceInfo.ICWSServiceInformation.DelegatedSignOn
            Return MyBase.Channel.DelegatedSignOn(identityToken, onBehalfOfServiceKey)
        End Function
    End Class
End Namespace
