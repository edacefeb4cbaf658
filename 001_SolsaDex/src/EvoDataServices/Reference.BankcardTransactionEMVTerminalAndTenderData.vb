' Defines the data-contract classes that carry bankcard transaction details, EMV terminal
' capabilities and tender data between this program and a remote service through
' DataContractSerializer. The tender data covers the payment-account fields shared by every
' tender, plus electronic-check, stored-value and bankcard variants. Every property setter stores
' a new value only when it differs from the current field, then raises PropertyChanged, so a
' listener hears exactly once per real change. TransactionTenderData is the root of the tender
' hierarchy and lists its subtypes as known types, so a member declared as the base can
' deserialize into the concrete type named in the message. EMVTerminalData1 and
' TransactionTenderData keep unrecognized incoming elements in ExtensionData so that a
' read-then-write round trip does not lose them. Instances hold only their own fields, and no call
' order is required.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace EvoDataServices
    
    ''' <summary>
    ''' Wire contract named BankcardTransactionData, extending TransactionData. The KnownType entry
    ''' lets a message carrying BankcardTransactionDataPro deserialize where this type is declared.
    ''' DataContractSerializer writes the base-class members before the ones below, and it uses the
    ''' contract namespace string joined from its two pieces, not the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTransactionData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transa"& _ 
        "ctions/Bankcard"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransactionDataPro))>  _
    Public Class BankcardTransactionData
        Inherits TransactionData
        
        ''' <summary>
        ''' OptionalField affects only SerializableAttribute-based serialization: a stream lacking
        ''' this field still deserializes, and the field keeps its default (Nothing, 0 or False).
        ''' DataContractSerializer ignores it and works from the DataMember attributes on the
        ''' properties instead.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AccountTypeField As AccountType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AlternativeMerchantDataField As AlternativeMerchantData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApprovalCodeField As String
        
        ''' <summary>
        ''' Decimal is not nullable, so an absent element and an explicit 0 both read back as 0.
        ''' EmitDefaultValue is left at True, so a 0 is still written out rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CashBackAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerPresentField As CustomerPresent
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeeIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntryModeField As EntryMode
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GoodsTypeField As GoodsType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InternetTransactionDataField As InternetTransactionData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InvoiceNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrderNumberField As String
        
        ''' <summary>
        ''' Defaults to False on a new instance, and that False is serialized like any other value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SignatureCapturedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TerminalIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BatchAssignmentField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsPartialShipmentField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FeeAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LaneIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartialApprovalCapableField As PartialApprovalSupportType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ScoreThresholdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsQuasiCashField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionCodeField As TransactionCode
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Is3DSecureField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardholderAuthenticationEntityField As TypeCardholderAuthenticationEntity
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardPresenceField As Boolean
        
        ''' <summary>
        ''' A DataMember with no Order is written before every ordered member, sorted by name. Here
        ''' that puts 14 members first, AccountType through TipAmount, followed by the explicitly
        ''' numbered ones starting at 14.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AccountType() As AccountType
            Get
                Return Me.AccountTypeField
            End Get
            Set
                ' Equals compares by value, so assigning the value already held changes nothing
                ' and raises no event; only a different value is stored and announced.
                If (Me.AccountTypeField.Equals(value) <> true) Then
                    Me.AccountTypeField = value
                    Me.RaisePropertyChanged("AccountType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AlternativeMerchantData() As AlternativeMerchantData
            Get
                Return Me.AlternativeMerchantDataField
            End Get
            Set
                ' ReferenceEquals compares identity, not content. A different instance with
                ' identical data still counts as a change and raises PropertyChanged. Editing a
                ' property of the object already held raises nothing here, and assigning Nothing
                ' when the field is already Nothing is a no-op.
                If (Object.ReferenceEquals(Me.AlternativeMerchantDataField, value) <> true) Then
                    Me.AlternativeMerchantDataField = value
                    Me.RaisePropertyChanged("AlternativeMerchantData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApprovalCode() As String
            Get
                Return Me.ApprovalCodeField
            End Get
            Set
                ' Strings are compared by reference, not text. Suppose the field holds "123" from
                ' one message and a separately built string with the same text is assigned: the
                ' field is replaced and PropertyChanged fires. Assigning the same interned literal
                ' twice fires only the first time.
                If (Object.ReferenceEquals(Me.ApprovalCodeField, value) <> true) Then
                    Me.ApprovalCodeField = value
                    Me.RaisePropertyChanged("ApprovalCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CashBackAmount() As Decimal
            Get
                Return Me.CashBackAmountField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. If the field holds 5.0
                ' and 5.00 is assigned, they are equal, so nothing is stored and no event fires;
                ' the field keeps 5.0, and 5.0 is what gets serialized.
                If (Me.CashBackAmountField.Equals(value) <> true) Then
                    Me.CashBackAmountField = value
                    Me.RaisePropertyChanged("CashBackAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerPresent() As CustomerPresent
            Get
                Return Me.CustomerPresentField
            End Get
            Set
                If (Me.CustomerPresentField.Equals(value) <> true) Then
                    Me.CustomerPresentField = value
                    Me.RaisePropertyChanged("CustomerPresent")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EmployeeId() As String
            Get
                Return Me.EmployeeIdField
            End Get
            Set
                ' Same reference rule as the other String members: Nothing to "" counts as a
                ' change, and "" back to Nothing counts again.
                If (Object.ReferenceEquals(Me.EmployeeIdField, value) <> true) Then
                    Me.EmployeeIdField = value
                    Me.RaisePropertyChanged("EmployeeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EntryMode() As EntryMode
            Get
                Return Me.EntryModeField
            End Get
            Set
                If (Me.EntryModeField.Equals(value) <> true) Then
                    Me.EntryModeField = value
                    Me.RaisePropertyChanged("EntryMode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GoodsType() As GoodsType
            Get
                Return Me.GoodsTypeField
            End Get
            Set
                If (Me.GoodsTypeField.Equals(value) <> true) Then
                    Me.GoodsTypeField = value
                    Me.RaisePropertyChanged("GoodsType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InternetTransactionData() As InternetTransactionData
            Get
                Return Me.InternetTransactionDataField
            End Get
            Set
                ' Holds a reference to a nested contract object. Changes made inside that object
                ' are not reported by this class, because only replacing the reference passes the
                ' ReferenceEquals test.
                If (Object.ReferenceEquals(Me.InternetTransactionDataField, value) <> true) Then
                    Me.InternetTransactionDataField = value
                    Me.RaisePropertyChanged("InternetTransactionData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InvoiceNumber() As String
            Get
                Return Me.InvoiceNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.InvoiceNumberField, value) <> true) Then
                    Me.InvoiceNumberField = value
                    Me.RaisePropertyChanged("InvoiceNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OrderNumber() As String
            Get
                Return Me.OrderNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OrderNumberField, value) <> true) Then
                    Me.OrderNumberField = value
                    Me.RaisePropertyChanged("OrderNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SignatureCaptured() As Boolean
            Get
                Return Me.SignatureCapturedField
            End Get
            Set
                ' On a fresh instance the field is already False, so setting False raises nothing;
                ' the first assignment of True raises one event.
                If (Me.SignatureCapturedField.Equals(value) <> true) Then
                    Me.SignatureCapturedField = value
                    Me.RaisePropertyChanged("SignatureCaptured")
                End If
            End Set
        End Property
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipAmount() As Decimal
            Get
                Return Me.TipAmountField
            End Get
            Set
                ' Works like CashBackAmount. Going from 0 to 2.50 raises one event, and setting
                ' 2.5 afterwards raises none because the two values are numerically equal.
                If (Me.TipAmountField.Equals(value) <> true) Then
                    Me.TipAmountField = value
                    Me.RaisePropertyChanged("TipAmount")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit orders 14 through 24 fix the element sequence after the unordered members.
        ''' Renumbering or inserting a member changes the sequence the other side receives, so any
        ''' new number has to fit the sequence the service expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public Property BatchAssignment() As String
            Get
                Return Me.BatchAssignmentField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BatchAssignmentField, value) <> true) Then
                    Me.BatchAssignmentField = value
                    Me.RaisePropertyChanged("BatchAssignment")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public Property IsPartialShipment() As Boolean
            Get
                Return Me.IsPartialShipmentField
            End Get
            Set
                If (Me.IsPartialShipmentField.Equals(value) <> true) Then
                    Me.IsPartialShipmentField = value
                    Me.RaisePropertyChanged("IsPartialShipment")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal compared by value, sent as 0 when unset, and placed third among the ordered
        ''' members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public Property FeeAmount() As Decimal
            Get
                Return Me.FeeAmountField
            End Get
            Set
                If (Me.FeeAmountField.Equals(value) <> true) Then
                    Me.FeeAmountField = value
                    Me.RaisePropertyChanged("FeeAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=17)>  _
        Public Property LaneId() As String
            Get
                Return Me.LaneIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LaneIdField, value) <> true) Then
                    Me.LaneIdField = value
                    Me.RaisePropertyChanged("LaneId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=18)>  _
        Public Property PartialApprovalCapable() As PartialApprovalSupportType
            Get
                Return Me.PartialApprovalCapableField
            End Get
            Set
                If (Me.PartialApprovalCapableField.Equals(value) <> true) Then
                    Me.PartialApprovalCapableField = value
                    Me.RaisePropertyChanged("PartialApprovalCapable")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Although a threshold, it is carried as String, so its changes are detected by reference
        ''' like the other strings, not by numeric value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=19)>  _
        Public Property ScoreThreshold() As String
            Get
                Return Me.ScoreThresholdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ScoreThresholdField, value) <> true) Then
                    Me.ScoreThresholdField = value
                    Me.RaisePropertyChanged("ScoreThreshold")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=20)>  _
        Public Property IsQuasiCash() As Boolean
            Get
                Return Me.IsQuasiCashField
            End Get
            Set
                If (Me.IsQuasiCashField.Equals(value) <> true) Then
                    Me.IsQuasiCashField = value
                    Me.RaisePropertyChanged("IsQuasiCash")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=21)>  _
        Public Property TransactionCode() As TransactionCode
            Get
                Return Me.TransactionCodeField
            End Get
            Set
                If (Me.TransactionCodeField.Equals(value) <> true) Then
                    Me.TransactionCodeField = value
                    Me.RaisePropertyChanged("TransactionCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean with Order 22, written after TransactionCode and before
        ''' CardholderAuthenticationEntity.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)>  _
        Public Property Is3DSecure() As Boolean
            Get
                Return Me.Is3DSecureField
            End Get
            Set
                If (Me.Is3DSecureField.Equals(value) <> true) Then
                    Me.Is3DSecureField = value
                    Me.RaisePropertyChanged("Is3DSecure")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=23)>  _
        Public Property CardholderAuthenticationEntity() As TypeCardholderAuthenticationEntity
            Get
                Return Me.CardholderAuthenticationEntityField
            End Get
            Set
                If (Me.CardholderAuthenticationEntityField.Equals(value) <> true) Then
                    Me.CardholderAuthenticationEntityField = value
                    Me.RaisePropertyChanged("CardholderAuthenticationEntity")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Highest Order in the class, so it is the last element written for this contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=24)>  _
        Public Property CardPresence() As Boolean
            Get
                Return Me.CardPresenceField
            End Get
            Set
                If (Me.CardPresenceField.Equals(value) <> true) Then
                    Me.CardPresenceField = value
                    Me.RaisePropertyChanged("CardPresence")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wire contract named EMVTerminalData in the bankcard namespace, while code refers to it as
    ''' EMVTerminalData1. Renaming the class leaves the wire format alone, but changing Name breaks
    ''' it. This class derives straight from Object, so it implements change notification and
    ''' extension data itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EMVTerminalData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transa"& _ 
        "ctions/Bankcard")>  _
    Public Class EMVTerminalData1
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension bag out of SerializableAttribute-based serialization.
        ''' DataContractSerializer fills it with elements it does not recognize and writes them back
        ''' out on the next serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardDataOutputCapabilityField As CardDataOutputCapability1
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardRetentionCapabilityField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardholderAuthenticationCapabilityField As CardholderAuthenticationCapability1
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PINMaxCharactersField As PINMaxCharacters1
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TerminalOperatorField As TerminalOperator1
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TerminalOutputCapabilityField As TerminalOutputCapability1
        
        ''' <summary>
        ''' RaiseEvent in VB does nothing when no handler is attached, so the setters call
        ''' RaisePropertyChanged without checking for subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Set by the serializer during reading and read back during writing. Unlike the data
        ''' members, it has no change check and raises no notification.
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
        ''' All six members of this contract have no Order, so they are written by name order after
        ''' any unknown-element handling.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardDataOutputCapability() As CardDataOutputCapability1
            Get
                Return Me.CardDataOutputCapabilityField
            End Get
            Set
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
                ' Boolean compared with Equals; a new instance holds False, so only a True
                ' assignment, or a later return to False, is announced.
                If (Me.CardRetentionCapabilityField.Equals(value) <> true) Then
                    Me.CardRetentionCapabilityField = value
                    Me.RaisePropertyChanged("CardRetentionCapability")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardholderAuthenticationCapability() As CardholderAuthenticationCapability1
            Get
                Return Me.CardholderAuthenticationCapabilityField
            End Get
            Set
                If (Me.CardholderAuthenticationCapabilityField.Equals(value) <> true) Then
                    Me.CardholderAuthenticationCapabilityField = value
                    Me.RaisePropertyChanged("CardholderAuthenticationCapability")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PINMaxCharacters() As PINMaxCharacters1
            Get
                Return Me.PINMaxCharactersField
            End Get
            Set
                If (Me.PINMaxCharactersField.Equals(value) <> true) Then
                    Me.PINMaxCharactersField = value
                    Me.RaisePropertyChanged("PINMaxCharacters")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TerminalOperator() As TerminalOperator1
            Get
                Return Me.TerminalOperatorField
            End Get
            Set
                If (Me.TerminalOperatorField.Equals(value) <> true) Then
                    Me.TerminalOperatorField = value
                    Me.RaisePropertyChanged("TerminalOperator")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TerminalOutputCapability() As TerminalOutputCapability1
            Get
                Return Me.TerminalOutputCapabilityField
            End Get
            Set
                If (Me.TerminalOutputCapabilityField.Equals(value) <> true) Then
                    Me.TerminalOutputCapabilityField = value
                    Me.RaisePropertyChanged("TerminalOutputCapability")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Protected so derived classes can announce their own properties. The string passed must
        ''' match the property name exactly, because listeners look properties up by that name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Root tender contract in the transactions namespace. Each tender subtype that may appear
    ''' where this type is declared must be listed as a KnownType, or a message naming it fails to
    ''' deserialize. The list includes the stored-value subtypes again, and both BankcardTenderData
    ''' and BankcardTenderDataPro.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionTenderData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transa"& _ 
        "ctions"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(ElectronicCheckingTenderData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueTenderData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueBalanceTransferTenderData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueActivateTenderData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTenderData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTenderDataPro))>  _
    Public Class TransactionTenderData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same role as the extension bag in EMVTerminalData1: unknown elements survive a round
        ''' trip, but are excluded from SerializableAttribute-based serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentAccountDataTokenField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SecurePaymentAccountDataField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EncryptionKeyIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SwipeStatusField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DeviceSerialNumberField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Order, this and SecurePaymentAccountData are written first, in name order,
        ''' followed by EncryptionKeyId (2), SwipeStatus (3) and DeviceSerialNumber (4).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaymentAccountDataToken() As String
            Get
                Return Me.PaymentAccountDataTokenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PaymentAccountDataTokenField, value) <> true) Then
                    Me.PaymentAccountDataTokenField = value
                    Me.RaisePropertyChanged("PaymentAccountDataToken")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and compared as an opaque String; this class does not read, check or transform
        ''' its content.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SecurePaymentAccountData() As String
            Get
                Return Me.SecurePaymentAccountDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SecurePaymentAccountDataField, value) <> true) Then
                    Me.SecurePaymentAccountDataField = value
                    Me.RaisePropertyChanged("SecurePaymentAccountData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Numbering starts at 2, but only the relative order matters. Unordered members still come
        ''' before this one regardless of the gap.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property EncryptionKeyId() As String
            Get
                Return Me.EncryptionKeyIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EncryptionKeyIdField, value) <> true) Then
                    Me.EncryptionKeyIdField = value
                    Me.RaisePropertyChanged("EncryptionKeyId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property SwipeStatus() As String
            Get
                Return Me.SwipeStatusField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SwipeStatusField, value) <> true) Then
                    Me.SwipeStatusField = value
                    Me.RaisePropertyChanged("SwipeStatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property DeviceSerialNumber() As String
            Get
                Return Me.DeviceSerialNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DeviceSerialNumberField, value) <> true) Then
                    Me.DeviceSerialNumberField = value
                    Me.RaisePropertyChanged("DeviceSerialNumber")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is the method that ElectronicCheckingTenderData, StoredValueTenderData and their
        ''' subclasses call through Me.RaisePropertyChanged. Their notifications therefore reach
        ''' subscribers of this class's PropertyChanged event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds a single member to the base tender fields under the electronic-checking namespace. The
    ''' base members are serialized first, each under its own class's contract namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicCheckingTenderData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Trans"& _ 
        "actions/ElectronicChecking")>  _
    Public Class ElectronicCheckingTenderData
        Inherits TransactionTenderData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckDataField As CheckData
        
        ''' <summary>
        ''' Replacing the CheckData reference raises a notification, but edits inside the existing
        ''' CheckData object do not.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CheckData() As CheckData
            Get
                Return Me.CheckDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CheckDataField, value) <> true) Then
                    Me.CheckDataField = value
                    Me.RaisePropertyChanged("CheckData")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Intermediate stored-value contract. Its KnownType entries let members declared as this type
    ''' carry either balance-transfer or activation tender data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueTenderData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Trans"& _ 
        "actions/StoredValue"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueBalanceTransferTenderData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueActivateTenderData))>  _
    Public Class StoredValueTenderData
        Inherits TransactionTenderData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardDataField As CardData1
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardSecurityDataField As CardSecurityData1
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardholderIdField As String
        
        ''' <summary>
        ''' An array, so PropertyChanged fires only when a different array instance is assigned.
        ''' Writing into elements of the current array raises nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConsumerIdentificationsField() As ConsumerIdentification
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardData() As CardData1
            Get
                Return Me.CardDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardDataField, value) <> true) Then
                    Me.CardDataField = value
                    Me.RaisePropertyChanged("CardData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardSecurityData() As CardSecurityData1
            Get
                Return Me.CardSecurityDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardSecurityDataField, value) <> true) Then
                    Me.CardSecurityDataField = value
                    Me.RaisePropertyChanged("CardSecurityData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardholderId() As String
            Get
                Return Me.CardholderIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardholderIdField, value) <> true) Then
                    Me.CardholderIdField = value
                    Me.RaisePropertyChanged("CardholderId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Passing the same array back after changing its contents is treated as no change. To
        ''' announce new contents, assign a new array.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ConsumerIdentifications() As ConsumerIdentification()
            Get
                Return Me.ConsumerIdentificationsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ConsumerIdentificationsField, value) <> true) Then
                    Me.ConsumerIdentificationsField = value
                    Me.RaisePropertyChanged("ConsumerIdentifications")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds a second card to the inherited CardData as SourceCardData, plus a single
    ''' ConsumerIdentification alongside the inherited ConsumerIdentifications array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueBalanceTransferTenderData", [Namespace]:="http://schemas.evosnap.com/CWS/v2"& _ 
        ".0/Transactions/StoredValue")>  _
    Public Class StoredValueBalanceTransferTenderData
        Inherits StoredValueTenderData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SourceCardDataField As CardData1
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConsumerIdentificationField As ConsumerIdentification
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SourceCardData() As CardData1
            Get
                Return Me.SourceCardDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SourceCardDataField, value) <> true) Then
                    Me.SourceCardDataField = value
                    Me.RaisePropertyChanged("SourceCardData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places this element after SourceCardData, which has no Order, within this
        ''' class's own members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property ConsumerIdentification() As ConsumerIdentification
            Get
                Return Me.ConsumerIdentificationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ConsumerIdentificationField, value) <> true) Then
                    Me.ConsumerIdentificationField = value
                    Me.RaisePropertyChanged("ConsumerIdentification")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds VirtualCardData to the stored-value tender fields; everything else comes from
    ''' StoredValueTenderData and TransactionTenderData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueActivateTenderData", [Namespace]:="http://schemas.evosnap.com/CWS/v2."& _ 
        "0/Transactions/StoredValue")>  _
    Public Class StoredValueActivateTenderData
        Inherits StoredValueTenderData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VirtualCardDataField As VirtualCardData
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VirtualCardData() As VirtualCardData
            Get
                Return Me.VirtualCardDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VirtualCardDataField, value) <> true) Then
                    Me.VirtualCardDataField = value
                    Me.RaisePropertyChanged("VirtualCardData")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Extends BankcardTenderData with EMV data under the bankcard Pro namespace. It is listed as a
    ''' KnownType on TransactionTenderData, so a base-typed tender member can carry it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTenderDataPro", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transa"& _ 
        "ctions/Bankcard/Pro")>  _
    Public Class BankcardTenderDataPro
        Inherits BankcardTenderData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EMVDataField As EMVData
        
        ''' <summary>
        ''' Change detection is by reference, as with the other object members: swapping in a new
        ''' EMVData instance notifies, while editing the held one does not.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EMVData() As EMVData
            Get
                Return Me.EMVDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EMVDataField, value) <> true) Then
                    Me.EMVDataField = value
                    Me.RaisePropertyChanged("EMVData")
                End If
            End Set
        End Property
    End Class
    
End Namespace
