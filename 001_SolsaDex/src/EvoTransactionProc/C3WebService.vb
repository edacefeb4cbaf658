' Declares serializable message types for bankcard transactions: terminal configuration
' (BankcardApplicationConfigurationData with its nested EMVTerminalData), interchange request
' options (BankcardInterchangeData), and the common transaction Response with its
' ServiceTransactionDateTime stamp. Each class has a DataContract name and XML namespace that,
' together with its property names and Order values, fix the element names and the sequence the
' DataContractSerializer reads and writes. All five classes keep unrecognised incoming elements in
' ExtensionData so they survive a read-then-write round trip. Every data-member setter raises
' PropertyChanged only when the stored value changes. The classes hold no shared state and need no
' call order beyond construction followed by property assignment.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Runtime.Serialization

Namespace EvoTransactionProc

''' <summary>
''' The contract Name and Namespace, not the VB class name, appear on the wire, so renaming the
''' class is invisible to the service while editing either attribute value breaks compatibility with
''' existing messages. DebuggerStepThrough makes the debugger step over these accessors, and
''' Serializable also allows field-based formatter serialization of the private fields.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="BankcardApplicationConfigurationData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
 System.SerializableAttribute()>  _
Public Class BankcardApplicationConfigurationData
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Holds elements from an incoming message that match no data member; NonSerialized keeps it
    ''' out of field-based (Serializable) serialization, so only the data contract path preserves
    ''' that unknown content.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' OptionalField lets field-based deserialization succeed when a stream lacks this field; it
    ''' then keeps its type's default, which for this Boolean is False.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ApplicationAttendedField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ApplicationLocationField As ApplicationLocation

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private HardwareTypeField As HardwareType

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PINCapabilityField As PINCapability

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ReadCapabilityField As ReadCapability

    ''' <summary>
    ''' Unlike the fields above, this one holds a reference to an EMVTerminalData object and is
    ''' Nothing until assigned, so a fresh instance carries no EMV terminal data until a caller sets
    ''' it.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private EMVTerminalDataField As EMVTerminalData

    ''' <summary>
    ''' The constructor sets nothing, so every field starts at its type default;
    ''' DataContractSerializer does not run constructors when it creates deserialized objects, so
    ''' initialisation placed here would not apply to instances read from a message.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Implements IExtensibleDataObject: the serializer stores unmatched elements here on read and
    ''' writes them back on write; unlike the data-member properties, the setter raises no
    ''' PropertyChanged.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' With no Name argument the property name itself becomes the XML element name, and with no
    ''' Order it is written before every ordered member, alphabetically among the unordered ones.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ApplicationAttended() As Boolean
        Get
            Return Me.ApplicationAttendedField
        End Get
        Set(ByVal value As Boolean)
            ' Compares by value through Equals, so assigning True to a field that already holds
            ' True leaves it untouched and raises nothing, while the first change from False to
            ' True raises PropertyChanged once with "ApplicationAttended".
            If (Me.ApplicationAttendedField.Equals(value) <> True) Then
                Me.ApplicationAttendedField = value
                Me.RaisePropertyChanged("ApplicationAttended")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ApplicationLocation() As ApplicationLocation
        Get
            Return Me.ApplicationLocationField
        End Get
        Set(ByVal value As ApplicationLocation)
            If (Me.ApplicationLocationField.Equals(value) <> True) Then
                Me.ApplicationLocationField = value
                Me.RaisePropertyChanged("ApplicationLocation")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HardwareType() As HardwareType
        Get
            Return Me.HardwareTypeField
        End Get
        Set(ByVal value As HardwareType)
            If (Me.HardwareTypeField.Equals(value) <> True) Then
                Me.HardwareTypeField = value
                Me.RaisePropertyChanged("HardwareType")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PINCapability() As PINCapability
        Get
            Return Me.PINCapabilityField
        End Get
        Set(ByVal value As PINCapability)
            If (Me.PINCapabilityField.Equals(value) <> True) Then
                Me.PINCapabilityField = value
                Me.RaisePropertyChanged("PINCapability")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ReadCapability() As ReadCapability
        Get
            Return Me.ReadCapabilityField
        End Get
        Set(ByVal value As ReadCapability)
            If (Me.ReadCapabilityField.Equals(value) <> True) Then
                Me.ReadCapabilityField = value
                Me.RaisePropertyChanged("ReadCapability")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Order 5 places this after the five unordered members, giving the element sequence
    ''' ApplicationAttended, ApplicationLocation, HardwareType, PINCapability, ReadCapability,
    ''' EMVTerminalData; altering the value reorders the elements written.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public Property EMVTerminalData() As EMVTerminalData
        Get
            Return Me.EMVTerminalDataField
        End Get
        Set(ByVal value As EMVTerminalData)
            ' Reference comparison: assigning the same instance does nothing, but a different
            ' instance with identical contents still replaces the field and raises the event;
            ' assigning Nothing when the field is already Nothing counts as no change.
            If (Object.ReferenceEquals(Me.EMVTerminalDataField, value) <> True) Then
                Me.EMVTerminalDataField = value
                Me.RaisePropertyChanged("EMVTerminalData")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The CA1033 suppression only silences a code-analysis rule about this interface-implementing
    ''' event; it has no effect at run time.
    ''' </summary>
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")> _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so derived classes can raise notifications for their own members; RaiseEvent does
    ''' nothing when no handler is attached, so setters can call it unconditionally.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carried inside BankcardApplicationConfigurationData.EMVTerminalData and shares its XML
''' namespace; none of its members specify Order, so all six are written in ordinal name order:
''' CardDataOutputCapability, CardRetentionCapability, CardholderAuthenticationCapability,
''' PINMaxCharacters, TerminalOperator, TerminalOutputCapability.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="EMVTerminalData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
 System.SerializableAttribute()>  _
Public Class EMVTerminalData
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Same role as in the configuration class: holds unmatched elements and is skipped by
    ''' field-based serialization.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CardDataOutputCapabilityField As CardDataOutputCapability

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

    Public Sub New()
        MyBase.New()
    End Sub

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' As with every member here, the element name is the property name; the field starts at its
    ''' type default, and a message that lacks the element leaves it there.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CardDataOutputCapability() As CardDataOutputCapability
        Get
            Return Me.CardDataOutputCapabilityField
        End Get
        Set(ByVal value As CardDataOutputCapability)
            If (Me.CardDataOutputCapabilityField.Equals(value) <> True) Then
                Me.CardDataOutputCapabilityField = value
                Me.RaisePropertyChanged("CardDataOutputCapability")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A plain Boolean, so it reads False both when the sender wrote False and when the element was
    ''' absent; the two cases cannot be told apart after deserialization.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CardRetentionCapability() As Boolean
        Get
            Return Me.CardRetentionCapabilityField
        End Get
        Set(ByVal value As Boolean)
            If (Me.CardRetentionCapabilityField.Equals(value) <> True) Then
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
        Set(ByVal value As CardholderAuthenticationCapability)
            If (Me.CardholderAuthenticationCapabilityField.Equals(value) <> True) Then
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
        Set(ByVal value As PINMaxCharacters)
            If (Me.PINMaxCharactersField.Equals(value) <> True) Then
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
        Set(ByVal value As TerminalOperator)
            If (Me.TerminalOperatorField.Equals(value) <> True) Then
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
        Set(ByVal value As TerminalOutputCapability)
            If (Me.TerminalOutputCapabilityField.Equals(value) <> True) Then
                Me.TerminalOutputCapabilityField = value
                Me.RaisePropertyChanged("TerminalOutputCapability")
            End If
        End Set
    End Property

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")> _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Each class in this namespace has its own copy of this helper and event, so handlers attach
    ''' separately to each object, including a nested EMVTerminalData, and changes inside it do not
    ''' notify the parent.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Uses an XML namespace separate from the two configuration classes above, so its elements are
''' qualified differently. Members without Order come first alphabetically (BillPayment,
''' RequestCommercialCard), then ExistingDebt through RequestAdvice by Order 2 to 6.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="BankcardInterchangeData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro"),  _
 System.SerializableAttribute()>  _
Public Class BankcardInterchangeData
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BillPaymentField As BillPayment

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RequestCommercialCardField As RequestCommercialCard

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ExistingDebtField As ExistingDebt

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RequestACIField As RequestACI

    ''' <summary>
    ''' Integer with no range check: zero until set, and any value, including a negative one or one
    ''' smaller than CurrentInstallmentNumber, is stored and sent as given.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TotalNumberOfInstallmentsField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CurrentInstallmentNumberField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RequestAdviceField As RequestAdvice

    Public Sub New()
        MyBase.New()
    End Sub

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BillPayment() As BillPayment
        Get
            Return Me.BillPaymentField
        End Get
        Set(ByVal value As BillPayment)
            If (Me.BillPaymentField.Equals(value) <> True) Then
                Me.BillPaymentField = value
                Me.RaisePropertyChanged("BillPayment")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RequestCommercialCard() As RequestCommercialCard
        Get
            Return Me.RequestCommercialCardField
        End Get
        Set(ByVal value As RequestCommercialCard)
            If (Me.RequestCommercialCardField.Equals(value) <> True) Then
                Me.RequestCommercialCardField = value
                Me.RaisePropertyChanged("RequestCommercialCard")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Order 2 follows the unordered pair; no member here uses 0 or 1, and that gap does not matter
    ''' because only relative Order values decide position.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public Property ExistingDebt() As ExistingDebt
        Get
            Return Me.ExistingDebtField
        End Get
        Set(ByVal value As ExistingDebt)
            If (Me.ExistingDebtField.Equals(value) <> True) Then
                Me.ExistingDebtField = value
                Me.RaisePropertyChanged("ExistingDebt")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public Property RequestACI() As RequestACI
        Get
            Return Me.RequestACIField
        End Get
        Set(ByVal value As RequestACI)
            If (Me.RequestACIField.Equals(value) <> True) Then
                Me.RequestACIField = value
                Me.RaisePropertyChanged("RequestACI")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public Property TotalNumberOfInstallments() As Integer
        Get
            Return Me.TotalNumberOfInstallmentsField
        End Get
        Set(ByVal value As Integer)
            ' Value comparison on Integer: setting 3 when the field already holds 3 raises
            ' nothing; setting 4 stores it and raises PropertyChanged with
            ' "TotalNumberOfInstallments".
            If (Me.TotalNumberOfInstallmentsField.Equals(value) <> True) Then
                Me.TotalNumberOfInstallmentsField = value
                Me.RaisePropertyChanged("TotalNumberOfInstallments")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Written immediately after TotalNumberOfInstallments because their Order values are 4 and 5;
    ''' the two are independent fields, and nothing here keeps the current number within the total.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public Property CurrentInstallmentNumber() As Integer
        Get
            Return Me.CurrentInstallmentNumberField
        End Get
        Set(ByVal value As Integer)
            If (Me.CurrentInstallmentNumberField.Equals(value) <> True) Then
                Me.CurrentInstallmentNumberField = value
                Me.RaisePropertyChanged("CurrentInstallmentNumber")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
    Public Property RequestAdvice() As RequestAdvice
        Get
            Return Me.RequestAdviceField
        End Get
        Set(ByVal value As RequestAdvice)
            If (Me.RequestAdviceField.Equals(value) <> True) Then
                Me.RequestAdviceField = value
                Me.RaisePropertyChanged("RequestAdvice")
            End If
        End Set
    End Property

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")> _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The KnownType list lets the serializer accept or emit any of the eight listed response types
''' wherever a Response is declared, writing an xsi:type marker to say which one; a runtime type not
''' made known to the serializer fails serialization in that position.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="Response", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
 System.SerializableAttribute(),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(ElectronicCheckingTransactionResponse)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(ElectronicCheckingCaptureResponse)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueTransactionResponse)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueCaptureResponse)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransactionResponse)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransactionResponsePro)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardCaptureResponse)),  _
 System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardCaptureResponsePro))>  _
Public Class Response
    Inherits System.Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private StatusField As Status

    ''' <summary>
    ''' String members start as Nothing; the status text fields carry no validation, so callers get
    ''' whatever code and message the response held, or Nothing when the element was absent.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private StatusCodeField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private StatusMessageField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TransactionIdField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private OriginatorTransactionIdField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ServiceTransactionIdField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ServiceTransactionDateTimeField As ServiceTransactionDateTime

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private AddendumField As Addendum

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private CaptureStateField As CaptureState

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TransactionStateField As TransactionState

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private IsAcknowledgedField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private ReferenceField As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' Status, StatusCode, StatusMessage and TransactionId carry no Order, so they come first, in
    ''' that alphabetical order, ahead of the Order 4 to 11 members below.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Status() As Status
        Get
            Return Me.StatusField
        End Get
        Set(ByVal value As Status)
            If (Me.StatusField.Equals(value) <> True) Then
                Me.StatusField = value
                Me.RaisePropertyChanged("Status")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StatusCode() As String
        Get
            Return Me.StatusCodeField
        End Get
        Set(ByVal value As String)
            ' String comparison is by reference, not text: setting "A" when the field holds a
            ' separately built "A" still reassigns and raises PropertyChanged, whereas reassigning
            ' the same instance does not.
            If (Object.ReferenceEquals(Me.StatusCodeField, value) <> True) Then
                Me.StatusCodeField = value
                Me.RaisePropertyChanged("StatusCode")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StatusMessage() As String
        Get
            Return Me.StatusMessageField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.StatusMessageField, value) <> True) Then
                Me.StatusMessageField = value
                Me.RaisePropertyChanged("StatusMessage")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TransactionId() As String
        Get
            Return Me.TransactionIdField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.TransactionIdField, value) <> True) Then
                Me.TransactionIdField = value
                Me.RaisePropertyChanged("TransactionId")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Order values start at 4 here, after the four unordered members; for any class derived from
    ''' Response, DataContractSerializer writes all of these base members before the members the
    ''' derived class declares.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)> _
    Public Property OriginatorTransactionId() As String
        Get
            Return Me.OriginatorTransactionIdField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.OriginatorTransactionIdField, value) <> True) Then
                Me.OriginatorTransactionIdField = value
                Me.RaisePropertyChanged("OriginatorTransactionId")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)> _
    Public Property ServiceTransactionId() As String
        Get
            Return Me.ServiceTransactionIdField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.ServiceTransactionIdField, value) <> True) Then
                Me.ServiceTransactionIdField = value
                Me.RaisePropertyChanged("ServiceTransactionId")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(Order:=6)> _
    Public Property ServiceTransactionDateTime() As ServiceTransactionDateTime
        Get
            Return Me.ServiceTransactionDateTimeField
        End Get
        Set(ByVal value As ServiceTransactionDateTime)
            ' Reference comparison again: assigning a new ServiceTransactionDateTime whose Date,
            ' Time and TimeZone match the current one still counts as a change and raises the
            ' event.
            If (Object.ReferenceEquals(Me.ServiceTransactionDateTimeField, value) <> True) Then
                Me.ServiceTransactionDateTimeField = value
                Me.RaisePropertyChanged("ServiceTransactionDateTime")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(Order:=7)> _
    Public Property Addendum() As Addendum
        Get
            Return Me.AddendumField
        End Get
        Set(ByVal value As Addendum)
            If (Object.ReferenceEquals(Me.AddendumField, value) <> True) Then
                Me.AddendumField = value
                Me.RaisePropertyChanged("Addendum")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CaptureState and TransactionState use value comparison like the Boolean and Integer members,
    ''' so reassigning the current state is silent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=8)> _
    Public Property CaptureState() As CaptureState
        Get
            Return Me.CaptureStateField
        End Get
        Set(ByVal value As CaptureState)
            If (Me.CaptureStateField.Equals(value) <> True) Then
                Me.CaptureStateField = value
                Me.RaisePropertyChanged("CaptureState")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(Order:=9)> _
    Public Property TransactionState() As TransactionState
        Get
            Return Me.TransactionStateField
        End Get
        Set(ByVal value As TransactionState)
            If (Me.TransactionStateField.Equals(value) <> True) Then
                Me.TransactionStateField = value
                Me.RaisePropertyChanged("TransactionState")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Order 10; as a Boolean it reads False both when the service sent False and when the element
    ''' was missing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=10)> _
    Public Property IsAcknowledged() As Boolean
        Get
            Return Me.IsAcknowledgedField
        End Get
        Set(ByVal value As Boolean)
            If (Me.IsAcknowledgedField.Equals(value) <> True) Then
                Me.IsAcknowledgedField = value
                Me.RaisePropertyChanged("IsAcknowledged")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Order 11 makes Reference the last element of the Response contract itself.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=11)> _
    Public Property Reference() As String
        Get
            Return Me.ReferenceField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.ReferenceField, value) <> True) Then
                Me.ReferenceField = value
                Me.RaisePropertyChanged("Reference")
            End If
        End Set
    End Property

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")> _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Keeps date, time and time zone as three unparsed strings; nothing here checks their format or
''' combines them into a DateTime, so any parsing happens in calling code. All three members lack
''' Order and serialize alphabetically: Date, Time, TimeZone.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="ServiceTransactionDateTime", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
 System.SerializableAttribute()>  _
Public Class ServiceTransactionDateTime
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()> _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private DateField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TimeField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private TimeZoneField As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' Bracketed because Date is a Visual Basic keyword; the brackets are not part of the name, so
    ''' the element and the PropertyChanged name are both "Date".
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property [Date]() As String
        Get
            Return Me.DateField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.DateField, value) <> True) Then
                Me.DateField = value
                Me.RaisePropertyChanged("Date")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Time() As String
        Get
            Return Me.TimeField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.TimeField, value) <> True) Then
                Me.TimeField = value
                Me.RaisePropertyChanged("Time")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Time and TimeZone are independent strings: setting one neither touches nor validates the
    ''' other.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TimeZone() As String
        Get
            Return Me.TimeZoneField
        End Get
        Set(ByVal value As String)
            If (Object.ReferenceEquals(Me.TimeZoneField, value) <> True) Then
                Me.TimeZoneField = value
                Me.RaisePropertyChanged("TimeZone")
            End If
        End Set
    End Property

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")> _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
