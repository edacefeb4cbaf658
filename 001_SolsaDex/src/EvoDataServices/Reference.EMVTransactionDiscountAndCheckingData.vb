' Defines the data-contract classes that DataContractSerializer reads and writes as XML: a flat
' set of string values (EMVData), a base transaction record (TransactionData), its discount
' details (DiscountData) and an electronic-check subclass. The classes are also marked for binary
' serialization. Each class keeps its values in private fields and exposes them through
' properties. A setter stores an incoming value only when it differs from the current one, then
' raises PropertyChanged with the property's name. TransactionData holds a DiscountData reference
' and lists four derived types the serializer may accept in its place.
' ElectronicCheckingTransactionData extends it and reuses its event and RaisePropertyChanged.
Option Strict On
Option Explicit On


Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.CodeDom.Compiler


Namespace EvoDataServices
    
    ''' <summary>
    ''' Holds 31 optional string members, each stored exactly as given. Nothing here parses, pads or
    ''' validates them, so the caller must produce any format the receiving side expects before
    ''' assigning. IExtensibleDataObject lets unknown XML elements survive a read-then-write round
    ''' trip. INotifyPropertyChanged lets bound views react to edits. DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EMVData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Class EMVData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized makes binary serialization skip this field. DataContractSerializer reaches
        ''' it through the ExtensionData property instead, storing elements from incoming XML that
        ''' match no data member so they can be written back out unchanged.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field, leaving
        ''' it Nothing. Every backing field below except the extensionDataField ones carries the
        ''' same attribute for the same reason.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationInterchangeProfileField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationTransactionCountField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationUsageControlField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationVersionNumberField As String
        
        ''' <summary>
        ''' Amounts in this class are strings, unlike the Decimal Amount of TransactionData, so no
        ''' rounding or scale rule applies; the text is carried exactly as set.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthorizationAmountField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthorizationResponseCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CVMListField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CVMResultsField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardAuthenticationReliabilityIndexField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardAuthenticationResultsCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CashBackAmountField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ChipConditionCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CryptogramInformationDataField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CryptogramField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InterfaceDeviceSerialNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IssuerActionDefaultField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IssuerActionDenialField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IssuerActionOnlineField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IssuerApplicationDataField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IssuerScriptResultsField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LocalTransactionDateField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TerminalCapabilityField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TerminalCountryCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TerminalTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TerminalVerifyResultField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionCategoryCodeField As String
        
        ''' <summary>
        ''' A plain string, unrelated to the typed CurrencyCode on TransactionData; setting one
        ''' never updates the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CurrencyCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SequenceNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UnpredictableNumberField As String
        
        ''' <summary>
        ''' Browsable(False) hides this from property grids. The serializer fills it on read with
        ''' unmatched content and replays it on write, so discarding or replacing the object loses
        ''' those unknown elements on the next write.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Assigns with no comparison and no notification, so replacing extension data
                ' never raises PropertyChanged.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DataMember without Order. DataContractSerializer writes every such member first,
        ''' sorted by ordinal name comparison, and then the ordered members by their Order value.
        ''' Renaming a property in this group therefore moves its element within the XML sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationId() As String
            Get
                Return Me.ApplicationIdField
            End Get
            Set
                ' ReferenceEquals compares string identity, not text. Setting Nothing over Nothing
                ' is skipped. Assigning a newly built "abc" over a stored "abc" still replaces the
                ' field and raises PropertyChanged. Every String and array setter in these classes
                ' uses this same test.
                If (Object.ReferenceEquals(Me.ApplicationIdField, value) <> true) Then
                    Me.ApplicationIdField = value
                    ' Raised after the field is stored, so handlers that read the property see the
                    ' new value. The name passed must match the property name exactly, or bindings
                    ' keyed on it will not refresh.
                    Me.RaisePropertyChanged("ApplicationId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationInterchangeProfile() As String
            Get
                Return Me.ApplicationInterchangeProfileField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ApplicationInterchangeProfileField, value) <> true) Then
                    Me.ApplicationInterchangeProfileField = value
                    Me.RaisePropertyChanged("ApplicationInterchangeProfile")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationTransactionCount() As String
            Get
                Return Me.ApplicationTransactionCountField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ApplicationTransactionCountField, value) <> true) Then
                    Me.ApplicationTransactionCountField = value
                    Me.RaisePropertyChanged("ApplicationTransactionCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationUsageControl() As String
            Get
                Return Me.ApplicationUsageControlField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ApplicationUsageControlField, value) <> true) Then
                    Me.ApplicationUsageControlField = value
                    Me.RaisePropertyChanged("ApplicationUsageControl")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationVersionNumber() As String
            Get
                Return Me.ApplicationVersionNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ApplicationVersionNumberField, value) <> true) Then
                    Me.ApplicationVersionNumberField = value
                    Me.RaisePropertyChanged("ApplicationVersionNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AuthorizationAmount() As String
            Get
                Return Me.AuthorizationAmountField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AuthorizationAmountField, value) <> true) Then
                    Me.AuthorizationAmountField = value
                    Me.RaisePropertyChanged("AuthorizationAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AuthorizationResponseCode() As String
            Get
                Return Me.AuthorizationResponseCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AuthorizationResponseCodeField, value) <> true) Then
                    Me.AuthorizationResponseCodeField = value
                    Me.RaisePropertyChanged("AuthorizationResponseCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal sorting puts uppercase before lowercase. That is why CVMList and CVMResults
        ''' precede CardAuthenticationReliabilityIndex in the unordered group: 'V' (0x56) compares
        ''' below 'a' (0x61).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CVMList() As String
            Get
                Return Me.CVMListField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CVMListField, value) <> true) Then
                    Me.CVMListField = value
                    Me.RaisePropertyChanged("CVMList")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CVMResults() As String
            Get
                Return Me.CVMResultsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CVMResultsField, value) <> true) Then
                    Me.CVMResultsField = value
                    Me.RaisePropertyChanged("CVMResults")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardAuthenticationReliabilityIndex() As String
            Get
                Return Me.CardAuthenticationReliabilityIndexField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardAuthenticationReliabilityIndexField, value) <> true) Then
                    Me.CardAuthenticationReliabilityIndexField = value
                    Me.RaisePropertyChanged("CardAuthenticationReliabilityIndex")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardAuthenticationResultsCode() As String
            Get
                Return Me.CardAuthenticationResultsCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardAuthenticationResultsCodeField, value) <> true) Then
                    Me.CardAuthenticationResultsCodeField = value
                    Me.RaisePropertyChanged("CardAuthenticationResultsCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CashBackAmount() As String
            Get
                Return Me.CashBackAmountField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CashBackAmountField, value) <> true) Then
                    Me.CashBackAmountField = value
                    Me.RaisePropertyChanged("CashBackAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ChipConditionCode() As String
            Get
                Return Me.ChipConditionCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ChipConditionCodeField, value) <> true) Then
                    Me.ChipConditionCodeField = value
                    Me.RaisePropertyChanged("ChipConditionCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last member of the unordered group, even though Cryptogram sorts before it by name.
        ''' Cryptogram carries an explicit Order, and every ordered member follows all unordered
        ''' ones.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CryptogramInformationData() As String
            Get
                Return Me.CryptogramInformationDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CryptogramInformationDataField, value) <> true) Then
                    Me.CryptogramInformationDataField = value
                    Me.RaisePropertyChanged("CryptogramInformationData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The Order values continue the count of the fourteen unordered members above, which take
        ''' positions 0 to 13, so XML sequence matches declaration order. A new member needs an
        ''' Order chosen so the existing elements keep their sequence for peers that expect it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public Property Cryptogram() As String
            Get
                Return Me.CryptogramField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CryptogramField, value) <> true) Then
                    Me.CryptogramField = value
                    Me.RaisePropertyChanged("Cryptogram")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public Property InterfaceDeviceSerialNumber() As String
            Get
                Return Me.InterfaceDeviceSerialNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.InterfaceDeviceSerialNumberField, value) <> true) Then
                    Me.InterfaceDeviceSerialNumberField = value
                    Me.RaisePropertyChanged("InterfaceDeviceSerialNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public Property IssuerActionDefault() As String
            Get
                Return Me.IssuerActionDefaultField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IssuerActionDefaultField, value) <> true) Then
                    Me.IssuerActionDefaultField = value
                    Me.RaisePropertyChanged("IssuerActionDefault")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=17)>  _
        Public Property IssuerActionDenial() As String
            Get
                Return Me.IssuerActionDenialField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IssuerActionDenialField, value) <> true) Then
                    Me.IssuerActionDenialField = value
                    Me.RaisePropertyChanged("IssuerActionDenial")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=18)>  _
        Public Property IssuerActionOnline() As String
            Get
                Return Me.IssuerActionOnlineField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IssuerActionOnlineField, value) <> true) Then
                    Me.IssuerActionOnlineField = value
                    Me.RaisePropertyChanged("IssuerActionOnline")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=19)>  _
        Public Property IssuerApplicationData() As String
            Get
                Return Me.IssuerApplicationDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IssuerApplicationDataField, value) <> true) Then
                    Me.IssuerApplicationDataField = value
                    Me.RaisePropertyChanged("IssuerApplicationData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=20)>  _
        Public Property IssuerScriptResults() As String
            Get
                Return Me.IssuerScriptResultsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IssuerScriptResultsField, value) <> true) Then
                    Me.IssuerScriptResultsField = value
                    Me.RaisePropertyChanged("IssuerScriptResults")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The date travels as plain text. No Date conversion or format check happens, so its
        ''' layout is whatever the caller assigned.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=21)>  _
        Public Property LocalTransactionDate() As String
            Get
                Return Me.LocalTransactionDateField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LocalTransactionDateField, value) <> true) Then
                    Me.LocalTransactionDateField = value
                    Me.RaisePropertyChanged("LocalTransactionDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)>  _
        Public Property TerminalCapability() As String
            Get
                Return Me.TerminalCapabilityField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TerminalCapabilityField, value) <> true) Then
                    Me.TerminalCapabilityField = value
                    Me.RaisePropertyChanged("TerminalCapability")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=23)>  _
        Public Property TerminalCountryCode() As String
            Get
                Return Me.TerminalCountryCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TerminalCountryCodeField, value) <> true) Then
                    Me.TerminalCountryCodeField = value
                    Me.RaisePropertyChanged("TerminalCountryCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=24)>  _
        Public Property TerminalType() As String
            Get
                Return Me.TerminalTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TerminalTypeField, value) <> true) Then
                    Me.TerminalTypeField = value
                    Me.RaisePropertyChanged("TerminalType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=25)>  _
        Public Property TerminalVerifyResult() As String
            Get
                Return Me.TerminalVerifyResultField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TerminalVerifyResultField, value) <> true) Then
                    Me.TerminalVerifyResultField = value
                    Me.RaisePropertyChanged("TerminalVerifyResult")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=26)>  _
        Public Property TransactionCategoryCode() As String
            Get
                Return Me.TransactionCategoryCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TransactionCategoryCodeField, value) <> true) Then
                    Me.TransactionCategoryCodeField = value
                    Me.RaisePropertyChanged("TransactionCategoryCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=27)>  _
        Public Property CurrencyCode() As String
            Get
                Return Me.CurrencyCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CurrencyCodeField, value) <> true) Then
                    Me.CurrencyCodeField = value
                    Me.RaisePropertyChanged("CurrencyCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=28)>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.SequenceNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SequenceNumberField, value) <> true) Then
                    Me.SequenceNumberField = value
                    Me.RaisePropertyChanged("SequenceNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=29)>  _
        Public Property TransactionType() As String
            Get
                Return Me.TransactionTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TransactionTypeField, value) <> true) Then
                    Me.TransactionTypeField = value
                    Me.RaisePropertyChanged("TransactionType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Highest Order in the class, so this element is written last. A member meant to follow it
        ''' needs Order 31 or greater.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=30)>  _
        Public Property UnpredictableNumber() As String
            Get
                Return Me.UnpredictableNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UnpredictableNumberField, value) <> true) Then
                    Me.UnpredictableNumberField = value
                    Me.RaisePropertyChanged("UnpredictableNumber")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a property with no handler attached costs only the comparison, because
        ''' RaiseEvent does nothing when the event has no subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can notify through this same event. It does not check that
        ''' propertyName names a real property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as sender, so a handler shared by several instances can tell which object
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Base contract for amount, currency, date, campaign, reference and discount. The KnownType
    ''' list lets DataContractSerializer accept any of the four listed subclasses where a
    ''' TransactionData is declared, writing a type hint for the derived contract. A subclass
    ''' missing from this list cannot be serialized through a member typed as TransactionData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(ElectronicCheckingTransactionData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueTransactionData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransactionData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransactionDataPro))>  _
    Public Class TransactionData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Shared with subclasses. ElectronicCheckingTransactionData declares no extension field of
        ''' its own, so unmatched elements of either contract end up here.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to 0 when never set. The DataMember does not turn off EmitDefaultValue, so that
        ''' 0 is still written rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CurrencyCodeField As SolsaDex.EvoDataServices.TypeISOCurrencyCodeA3
        
        ''' <summary>
        ''' If never set, this stays at Date.MinValue and is serialized as that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionDateTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CampaignIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReferenceField As String
        
        ''' <summary>
        ''' Holds a reference to a separate DiscountData object. Changes made inside that object
        ''' raise its own PropertyChanged, not this class's.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DiscountDataField As SolsaDex.EvoDataServices.DiscountData
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return Me.AmountField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. With Amount holding
                ' 1.0, assigning 1.00 compares equal, so the field keeps 1.0, nothing is raised,
                ' and the serialized text still shows one decimal place.
                If (Me.AmountField.Equals(value) <> true) Then
                    Me.AmountField = value
                    Me.RaisePropertyChanged("Amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CurrencyCode() As SolsaDex.EvoDataServices.TypeISOCurrencyCodeA3
            Get
                Return Me.CurrencyCodeField
            End Get
            Set
                ' Compared with Equals rather than by reference, so reassigning the current
                ' currency value raises nothing.
                If (Me.CurrencyCodeField.Equals(value) <> true) Then
                    Me.CurrencyCodeField = value
                    Me.RaisePropertyChanged("CurrencyCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionDateTime() As Date
            Get
                Return Me.TransactionDateTimeField
            End Get
            Set
                ' Date.Equals compares ticks only, not Kind. Suppose a local time is stored and a
                ' UTC Date with the same ticks is assigned: Equals returns True, the local value
                ' stays, and its Kind governs how the serializer writes the time.
                If (Me.TransactionDateTimeField.Equals(value) <> true) Then
                    Me.TransactionDateTimeField = value
                    Me.RaisePropertyChanged("TransactionDateTime")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 follows the three unordered members Amount, CurrencyCode and
        ''' TransactionDateTime, which take positions 0 to 2, so declaration order equals XML order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property CampaignId() As String
            Get
                Return Me.CampaignIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CampaignIdField, value) <> true) Then
                    Me.CampaignIdField = value
                    Me.RaisePropertyChanged("CampaignId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property Reference() As String
            Get
                Return Me.ReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReferenceField, value) <> true) Then
                    Me.ReferenceField = value
                    Me.RaisePropertyChanged("Reference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property DiscountData() As SolsaDex.EvoDataServices.DiscountData
            Get
                Return Me.DiscountDataField
            End Get
            Set
                ' Uses reference comparison. Reassigning the same DiscountData instance after
                ' editing its contents raises nothing here. Assigning Nothing clears the discount
                ' and raises the event.
                If (Object.ReferenceEquals(Me.DiscountDataField, value) <> true) Then
                    Me.DiscountDataField = value
                    Me.RaisePropertyChanged("DiscountData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ElectronicCheckingTransactionData inherits this event, so a handler attached to a
        ''' subclass instance receives both base and derived property names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected rather than Private because the subclass setters call it as well.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reached through TransactionData.DiscountData. It follows the same compare-store-notify
    ''' pattern but has its own event, so listeners must subscribe to this object directly to see
    ''' edits made inside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DiscountData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Class DiscountData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerReferenceIdField As String
        
        ''' <summary>
        ''' Decimal defaulting to 0. As with Amount, an equal value with a different scale counts as
        ''' unchanged and does not overwrite the stored one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DiscountedAmountField As Decimal
        
        ''' <summary>
        ''' The array is kept by reference. Nothing in this class copies it, so the caller and this
        ''' object share the same elements.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PromotionCodesField() As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerReferenceId() As String
            Get
                Return Me.CustomerReferenceIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CustomerReferenceIdField, value) <> true) Then
                    Me.CustomerReferenceIdField = value
                    Me.RaisePropertyChanged("CustomerReferenceId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DiscountedAmount() As Decimal
            Get
                Return Me.DiscountedAmountField
            End Get
            Set
                If (Me.DiscountedAmountField.Equals(value) <> true) Then
                    Me.DiscountedAmountField = value
                    Me.RaisePropertyChanged("DiscountedAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PromotionCodes() As String()
            Get
                Return Me.PromotionCodesField
            End Get
            Set
                ' Only a different array instance counts as a change. Writing PromotionCodes(0) =
                ' "X" in place alters the data without raising PropertyChanged. Assigning a new
                ' array with identical contents does raise it.
                If (Object.ReferenceEquals(Me.PromotionCodesField, value) <> true) Then
                    Me.PromotionCodesField = value
                    Me.RaisePropertyChanged("PromotionCodes")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds electronic-check fields to TransactionData under its own contract namespace. On
    ''' serialization the inherited base members are written first, then these in ordinal name
    ''' order. Notifications go through the base class's event and RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicCheckingTransactionData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking")>  _
    Public Class ElectronicCheckingTransactionData
        Inherits SolsaDex.EvoDataServices.TransactionData
        
        ''' <summary>
        ''' Defaults to Date.MinValue. Like TransactionDateTime, its setter compares ticks only and
        ''' ignores Kind.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EffectiveDateField As Date
        
        ''' <summary>
        ''' Boolean defaulting to False. Because default values are still emitted, an instance that
        ''' was never assigned is written with False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsRecurringField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PayeeEmailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PayeeIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SECCodeField As SolsaDex.EvoDataServices.SECCode
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceTypeField As SolsaDex.EvoDataServices.ServiceType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionTypeField As SolsaDex.EvoDataServices.TransactionType
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EffectiveDate() As Date
            Get
                Return Me.EffectiveDateField
            End Get
            Set
                If (Me.EffectiveDateField.Equals(value) <> true) Then
                    Me.EffectiveDateField = value
                    ' Calls the base class's Protected method, so the change reaches handlers
                    ' attached to the inherited PropertyChanged event.
                    Me.RaisePropertyChanged("EffectiveDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsRecurring() As Boolean
            Get
                Return Me.IsRecurringField
            End Get
            Set
                If (Me.IsRecurringField.Equals(value) <> true) Then
                    Me.IsRecurringField = value
                    Me.RaisePropertyChanged("IsRecurring")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PayeeEmail() As String
            Get
                Return Me.PayeeEmailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PayeeEmailField, value) <> true) Then
                    Me.PayeeEmailField = value
                    Me.RaisePropertyChanged("PayeeEmail")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PayeeId() As String
            Get
                Return Me.PayeeIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PayeeIdField, value) <> true) Then
                    Me.PayeeIdField = value
                    Me.RaisePropertyChanged("PayeeId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal order puts SECCode before ServiceType because 'E' (0x45) sorts below 'e' (0x65).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SECCode() As SolsaDex.EvoDataServices.SECCode
            Get
                Return Me.SECCodeField
            End Get
            Set
                ' Equals compares by value here, so reassigning the current code changes nothing
                ' and raises no event.
                If (Me.SECCodeField.Equals(value) <> true) Then
                    Me.SECCodeField = value
                    Me.RaisePropertyChanged("SECCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceType() As SolsaDex.EvoDataServices.ServiceType
            Get
                Return Me.ServiceTypeField
            End Get
            Set
                If (Me.ServiceTypeField.Equals(value) <> true) Then
                    Me.ServiceTypeField = value
                    Me.RaisePropertyChanged("ServiceType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionType() As SolsaDex.EvoDataServices.TransactionType
            Get
                Return Me.TransactionTypeField
            End Get
            Set
                ' Last derived member in XML order. Unmatched elements of this contract fall into
                ' the base class's extension data.
                If (Me.TransactionTypeField.Equals(value) <> true) Then
                    Me.TransactionTypeField = value
                    Me.RaisePropertyChanged("TransactionType")
                End If
            End Set
        End Property
    End Class
    
End Namespace
