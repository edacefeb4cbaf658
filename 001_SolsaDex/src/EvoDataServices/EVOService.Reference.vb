' Defines data-contract classes for terminal and merchant settings exchanged with a remote
' service: a terminal's EMV capabilities, a postal address, and bankcard, electronic-checking and
' stored-value merchant details. Each class follows the same pattern. Private backing fields hold
' the values, public properties marked as data members expose them to the DataContractSerializer,
' and setters store a value and raise PropertyChanged only when it differs from the current one.
' Each class also keeps an ExtensionData slot, so elements the serializer cannot map survive a
' read-then-write round trip. All state is per instance, and the only ordering concern is
' subscribing to PropertyChanged before making the changes you want to observe.
Imports System.Runtime.Serialization

Namespace EvoDataServices
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EMVTerminalData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Partial Public Class EMVTerminalData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Receives any incoming XML elements that match no data member, so the serializer can
        ''' write them back out unchanged. NonSerialized keeps this slot out of field-based binary
        ''' serialization, so binary formatters neither write nor expect it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' EMVTerminalData groups the capability settings of a card terminal. OptionalField on this
        ''' field and the ones below lets a binary formatter read a stream that lacks the field. The
        ''' field is left at its type's default instead of causing an error.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardDataOutputCapabilityField As CardDataOutputCapability
        
        ''' <summary>
        ''' Defaults to False when never set or not supplied, so an absent value cannot be told
        ''' apart from an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardRetentionCapabilityField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardholderAuthenticationCapabilityField As CardholderAuthenticationCapability
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PINMaxCharactersField As PINMaxCharacters
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TerminalOperatorField As TerminalOperator
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TerminalOutputCapabilityField As TerminalOutputCapability
        
        ''' <summary>
        ''' Implements IExtensibleDataObject; the serializer fills this while reading and consumes
        ''' it while writing, so callers normally leave it untouched. Unlike the data members,
        ''' assigning it raises no PropertyChanged and does no equality check.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Name or Order given, the XML element name is the property name, and the member
        ''' is placed alphabetically among the other unordered members. Renaming the property
        ''' therefore changes both its wire name and its position in the element sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardDataOutputCapability() As CardDataOutputCapability
            Get
                Return Me.CardDataOutputCapabilityField
            End Get
            Set
                ' A value is stored and announced only when Equals reports a change. Reassigning
                ' the current value is a no-op, so a two-way binding that writes back what it just
                ' read does not trigger another notification.
                If (Me.CardDataOutputCapabilityField.Equals(value) <> true) Then
                    Me.CardDataOutputCapabilityField = value
                    Me.RaisePropertyChanged("CardDataOutputCapability")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardRetentionCapability() As Boolean
            Get
                Return Me.CardRetentionCapabilityField
            End Get
            Set
                ' Boolean.Equals compares by value, so setting True twice in a row stores it and
                ' raises the event only the first time.
                If (Me.CardRetentionCapabilityField.Equals(value) <> true) Then
                    Me.CardRetentionCapabilityField = value
                    Me.RaisePropertyChanged("CardRetentionCapability")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardholderAuthenticationCapability() As CardholderAuthenticationCapability
            Get
                Return Me.CardholderAuthenticationCapabilityField
            End Get
            Set
                ' The comparison runs on the stored field, so it decides change by that type's
                ' Equals rather than by identity.
                If (Me.CardholderAuthenticationCapabilityField.Equals(value) <> true) Then
                    Me.CardholderAuthenticationCapabilityField = value
                    Me.RaisePropertyChanged("CardholderAuthenticationCapability")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PINMaxCharacters() As PINMaxCharacters
            Get
                Return Me.PINMaxCharactersField
            End Get
            Set
                ' The string passed to RaisePropertyChanged must match the property name exactly;
                ' listeners that filter on the name will silently miss a misspelled one.
                If (Me.PINMaxCharactersField.Equals(value) <> true) Then
                    Me.PINMaxCharactersField = value
                    Me.RaisePropertyChanged("PINMaxCharacters")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TerminalOperator() As TerminalOperator
            Get
                Return Me.TerminalOperatorField
            End Get
            Set
                ' Same change check as the other members; nothing here validates the value, so any
                ' value of the type is accepted.
                If (Me.TerminalOperatorField.Equals(value) <> true) Then
                    Me.TerminalOperatorField = value
                    Me.RaisePropertyChanged("TerminalOperator")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TerminalOutputCapability() As TerminalOutputCapability
            Get
                Return Me.TerminalOutputCapabilityField
            End Get
            Set
                ' Last member of this class; with no Order on any member, elements are written
                ' alphabetically, so TerminalOutputCapability comes after TerminalOperator.
                If (Me.TerminalOutputCapabilityField.Equals(value) <> true) Then
                    Me.TerminalOutputCapabilityField = value
                    Me.RaisePropertyChanged("TerminalOutputCapability")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Notifies subscribers that the named member changed; Protected, so derived classes can
        ''' raise the same event for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first. If another thread removes the last handler
            ' between the check and the call, the local still holds the old list and no
            ' NullReferenceException occurs.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the event field is Nothing and the call is skipped, so setters
            ' work the same whether or not anything listens.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AddressInfo", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Partial Public Class AddressInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AddressInfo carries a postal address. Its last four members have explicit Order values,
        ''' which fix their place in the XML; see City for the resulting sequence.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Strings default to Nothing. With default EmitDefaultValue, the serializer still writes
        ''' an element for a Nothing string, marked as nil.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Street1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Street2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CityField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StateProvinceField As TypeStateProvince
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PostalCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryCodeField As TypeISOCountryCodeA3
        
        ''' <summary>
        ''' Same extension-data slot as in EMVTerminalData; each instance keeps its own unknown
        ''' elements.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Street1() As String
            Get
                Return Me.Street1Field
            End Get
            Set
                ' Strings are compared with ReferenceEquals, not by content. Assigning a different
                ' String instance with the same text counts as a change and raises the event,
                ' while assigning Nothing over Nothing does not; the check never throws on
                ' Nothing.
                If (Object.ReferenceEquals(Me.Street1Field, value) <> true) Then
                    Me.Street1Field = value
                    Me.RaisePropertyChanged("Street1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Street2() As String
            Get
                Return Me.Street2Field
            End Get
            Set
                ' Unordered like Street1, so the pair is written first and in alphabetical order,
                ' Street1 then Street2.
                If (Object.ReferenceEquals(Me.Street2Field, value) <> true) Then
                    Me.Street2Field = value
                    Me.RaisePropertyChanged("Street2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=2 places City after every member without an explicit order. For example, the
        ''' serializer emits Street1 and Street2 first, then City (2), StateProvince (3), PostalCode
        ''' (4) and CountryCode (5). Incoming XML must follow that sequence for each element to be
        ''' read into its member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property City() As String
            Get
                Return Me.CityField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CityField, value) <> true) Then
                    Me.CityField = value
                    Me.RaisePropertyChanged("City")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property StateProvince() As TypeStateProvince
            Get
                Return Me.StateProvinceField
            End Get
            Set
                ' StateProvince holds a TypeStateProvince and uses Equals for the change check,
                ' unlike the string members around it.
                If (Me.StateProvinceField.Equals(value) <> true) Then
                    Me.StateProvinceField = value
                    Me.RaisePropertyChanged("StateProvince")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property PostalCode() As String
            Get
                Return Me.PostalCodeField
            End Get
            Set
                ' No format or length check is applied; an empty or arbitrary postal code string
                ' is stored as given.
                If (Object.ReferenceEquals(Me.PostalCodeField, value) <> true) Then
                    Me.PostalCodeField = value
                    Me.RaisePropertyChanged("PostalCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Has the highest Order in the class, so CountryCode is always the last element written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property CountryCode() As TypeISOCountryCodeA3
            Get
                Return Me.CountryCodeField
            End Get
            Set
                If (Me.CountryCodeField.Equals(value) <> true) Then
                    Me.CountryCodeField = value
                    Me.RaisePropertyChanged("CountryCode")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardMerchantData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Partial Public Class BankcardMerchantData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' BankcardMerchantData holds bankcard processing settings for a merchant. No member sets
        ''' Order, so its 19 data members are written in ordinal alphabetical order of their names,
        ''' not in declaration order.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ABANumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AcquirerBINField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AgentBankField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AgentChainField As String
        
        ''' <summary>
        ''' Like every Boolean field here, defaults to False when never assigned or absent from a
        ''' binary stream.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AggregatorField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ClientNumberField As String
        
        ''' <summary>
        ''' The field's type shares its name with the property, so a field and a property both named
        ''' around IndustryType coexist; the property below exposes it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndustryTypeField As IndustryType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LocationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MerchantTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrintCustomerServicePhoneField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private QualificationCodesField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReimbursementAttributeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SICField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SecondaryTerminalIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SettlementAgentField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SharingGroupField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StoreIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TerminalIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TimeZoneDifferentialField As String
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal ordering compares character codes. ABANumber sorts before AcquirerBIN because
        ''' uppercase B (66) precedes lowercase c (99), so it is the first element written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ABANumber() As String
            Get
                Return Me.ABANumberField
            End Get
            Set
                ' Reference comparison as in AddressInfo: setting an equal but distinct string
                ' raises PropertyChanged again.
                If (Object.ReferenceEquals(Me.ABANumberField, value) <> true) Then
                    Me.ABANumberField = value
                    Me.RaisePropertyChanged("ABANumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AcquirerBIN() As String
            Get
                Return Me.AcquirerBINField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AcquirerBINField, value) <> true) Then
                    Me.AcquirerBINField = value
                    Me.RaisePropertyChanged("AcquirerBIN")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AgentBank() As String
            Get
                Return Me.AgentBankField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AgentBankField, value) <> true) Then
                    Me.AgentBankField = value
                    Me.RaisePropertyChanged("AgentBank")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AgentChain() As String
            Get
                Return Me.AgentChainField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AgentChainField, value) <> true) Then
                    Me.AgentChainField = value
                    Me.RaisePropertyChanged("AgentChain")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Aggregator() As Boolean
            Get
                Return Me.AggregatorField
            End Get
            Set
                ' Value comparison on Boolean; toggling False to True and back raises two
                ' notifications.
                If (Me.AggregatorField.Equals(value) <> true) Then
                    Me.AggregatorField = value
                    Me.RaisePropertyChanged("Aggregator")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ClientNumber() As String
            Get
                Return Me.ClientNumberField
            End Get
            Set
                ' ClientNumber also exists in StoredValueMerchantData as a separate field, and
                ' setting one never affects the other.
                If (Object.ReferenceEquals(Me.ClientNumberField, value) <> true) Then
                    Me.ClientNumberField = value
                    Me.RaisePropertyChanged("ClientNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IndustryType() As IndustryType
            Get
                Return Me.IndustryTypeField
            End Get
            Set
                ' Change is judged by the type's Equals on the stored field, so assigning the
                ' current value again raises nothing.
                If (Me.IndustryTypeField.Equals(value) <> true) Then
                    Me.IndustryTypeField = value
                    Me.RaisePropertyChanged("IndustryType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Location() As String
            Get
                Return Me.LocationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LocationField, value) <> true) Then
                    Me.LocationField = value
                    Me.RaisePropertyChanged("Location")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MerchantType() As String
            Get
                Return Me.MerchantTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MerchantTypeField, value) <> true) Then
                    Me.MerchantTypeField = value
                    Me.RaisePropertyChanged("MerchantType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Returns False until set, so a merchant record read without this element reports False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrintCustomerServicePhone() As Boolean
            Get
                Return Me.PrintCustomerServicePhoneField
            End Get
            Set
                If (Me.PrintCustomerServicePhoneField.Equals(value) <> true) Then
                    Me.PrintCustomerServicePhoneField = value
                    Me.RaisePropertyChanged("PrintCustomerServicePhone")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property QualificationCodes() As String
            Get
                Return Me.QualificationCodesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.QualificationCodesField, value) <> true) Then
                    Me.QualificationCodesField = value
                    Me.RaisePropertyChanged("QualificationCodes")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReimbursementAttribute() As String
            Get
                Return Me.ReimbursementAttributeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReimbursementAttributeField, value) <> true) Then
                    Me.ReimbursementAttributeField = value
                    Me.RaisePropertyChanged("ReimbursementAttribute")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal ordering puts SIC before SecondaryTerminalId, because uppercase I (73) sorts
        ''' before lowercase e (101). Here that happens to match the declaration order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SIC() As String
            Get
                Return Me.SICField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SICField, value) <> true) Then
                    Me.SICField = value
                    Me.RaisePropertyChanged("SIC")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Kept separately from TerminalId; the two are written as distinct elements and nothing
        ''' links their values.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SecondaryTerminalId() As String
            Get
                Return Me.SecondaryTerminalIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SecondaryTerminalIdField, value) <> true) Then
                    Me.SecondaryTerminalIdField = value
                    Me.RaisePropertyChanged("SecondaryTerminalId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SettlementAgent() As String
            Get
                Return Me.SettlementAgentField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SettlementAgentField, value) <> true) Then
                    Me.SettlementAgentField = value
                    Me.RaisePropertyChanged("SettlementAgent")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SharingGroup() As String
            Get
                Return Me.SharingGroupField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SharingGroupField, value) <> true) Then
                    Me.SharingGroupField = value
                    Me.RaisePropertyChanged("SharingGroup")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No setter in this class trims, validates or limits length; whatever string the caller
        ''' assigns is what gets serialized.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StoreId() As String
            Get
                Return Me.StoreIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StoreIdField, value) <> true) Then
                    Me.StoreIdField = value
                    Me.RaisePropertyChanged("StoreId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text, so leading zeros or letters in an identifier are preserved exactly.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TerminalId() As String
            Get
                Return Me.TerminalIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TerminalIdField, value) <> true) Then
                    Me.TerminalIdField = value
                    Me.RaisePropertyChanged("TerminalId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a string and never parsed here. Any text is accepted, and interpreting it as an
        ''' offset is left to whoever reads it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TimeZoneDifferential() As String
            Get
                Return Me.TimeZoneDifferentialField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TimeZoneDifferentialField, value) <> true) Then
                    Me.TimeZoneDifferentialField = value
                    Me.RaisePropertyChanged("TimeZoneDifferential")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each instance keeps its own subscriber list; handlers attached to one merchant record
        ''' hear nothing from another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification path as in EMVTerminalData, including the local copy that guards
        ''' against a concurrent unsubscribe.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicCheckingMerchantData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Partial Public Class ElectronicCheckingMerchantData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ElectronicCheckingMerchantData holds three string identifiers for electronic checking.
        ''' All are unordered, so they are written alphabetically as OrginatorId, ProductId, SiteId,
        ''' which here matches declaration order.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrginatorIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProductIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SiteIdField As String
        
        ''' <summary>
        ''' Unknown elements from the service land here on read and are re-emitted on write.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is the property name exactly as spelled, OrginatorId. Renaming the
        ''' property changes what the serializer reads and writes, and existing XML using the
        ''' current name would no longer bind to it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OrginatorId() As String
            Get
                Return Me.OrginatorIdField
            End Get
            Set
                ' Reference comparison: assigning Nothing over Nothing raises nothing, while
                ' replacing Nothing with an empty string counts as a change.
                If (Object.ReferenceEquals(Me.OrginatorIdField, value) <> true) Then
                    Me.OrginatorIdField = value
                    Me.RaisePropertyChanged("OrginatorId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProductId() As String
            Get
                Return Me.ProductIdField
            End Get
            Set
                ' Stored verbatim; an empty string is kept and serialized as an empty element,
                ' unlike Nothing, which is written as nil.
                If (Object.ReferenceEquals(Me.ProductIdField, value) <> true) Then
                    Me.ProductIdField = value
                    Me.RaisePropertyChanged("ProductId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SiteId() As String
            Get
                Return Me.SiteIdField
            End Get
            Set
                ' Same change-then-notify order as every setter: the field is updated before the
                ' event fires, so handlers reading SiteId see the new value.
                If (Object.ReferenceEquals(Me.SiteIdField, value) <> true) Then
                    Me.SiteIdField = value
                    Me.RaisePropertyChanged("SiteId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from the other classes' events; subscribing here observes only this class's
        ''' three members.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueMerchantData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Partial Public Class StoredValueMerchantData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' StoredValueMerchantData holds stored-value (gift card style) merchant settings. One
        ''' member has an explicit Order and the rest are unordered; see AgentChain for the
        ''' resulting element sequence.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ClientNumberField As String
        
        ''' <summary>
        ''' The field defaults to its type's default when not supplied; the property below reports
        ''' that value without distinction.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndustryTypeField As IndustryType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SICField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StoreIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TerminalIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AgentChainField As String
        
        ''' <summary>
        ''' Same extension-data slot; elements beyond the six known members are preserved through a
        ''' round trip.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ClientNumber() As String
            Get
                Return Me.ClientNumberField
            End Get
            Set
                ' These fields are independent of the same-named ones in BankcardMerchantData;
                ' nothing copies values between the two classes.
                If (Object.ReferenceEquals(Me.ClientNumberField, value) <> true) Then
                    Me.ClientNumberField = value
                    Me.RaisePropertyChanged("ClientNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IndustryType() As IndustryType
            Get
                Return Me.IndustryTypeField
            End Get
            Set
                If (Me.IndustryTypeField.Equals(value) <> true) Then
                    Me.IndustryTypeField = value
                    Me.RaisePropertyChanged("IndustryType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Alphabetically placed among the unordered members, after IndustryType and before
        ''' StoreId.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SIC() As String
            Get
                Return Me.SICField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SICField, value) <> true) Then
                    Me.SICField = value
                    Me.RaisePropertyChanged("SIC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StoreId() As String
            Get
                Return Me.StoreIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StoreIdField, value) <> true) Then
                    Me.StoreIdField = value
                    Me.RaisePropertyChanged("StoreId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the unordered members alphabetically, so TerminalId is written immediately
        ''' before AgentChain.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TerminalId() As String
            Get
                Return Me.TerminalIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TerminalIdField, value) <> true) Then
                    Me.TerminalIdField = value
                    Me.RaisePropertyChanged("TerminalId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=5 moves AgentChain after all unordered members, even though it would otherwise
        ''' sort first. The sequence written is ClientNumber, IndustryType, SIC, StoreId,
        ''' TerminalId, then AgentChain. No other member here has an Order, so any explicit
        ''' non-negative value would produce the same sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property AgentChain() As String
            Get
                Return Me.AgentChainField
            End Get
            Set
                ' The field is updated before notification, so a handler reacting to AgentChain
                ' already sees the new value through the getter.
                If (Object.ReferenceEquals(Me.AgentChainField, value) <> true) Then
                    Me.AgentChainField = value
                    Me.RaisePropertyChanged("AgentChain")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Notification path shared by all six setters of this class; a name string that does not
        ''' match a property still raises the event, but filtered listeners ignore it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
