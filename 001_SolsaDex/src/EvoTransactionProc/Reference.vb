' Defines the data-contract classes that the DataContractSerializer maps to and from XML for
' transaction reporting notes, addenda, electronic-check, stored-value and bankcard transactions,
' and customer name and address details. Each property setter compares the incoming value with the
' stored one and only on a difference stores it and raises PropertyChanged, so listeners are told
' only about assignments that change the field. The standalone classes own their notification
' helper and an ExtensionData slot that keeps unrecognized XML elements across a read-then-write
' cycle. The transaction subclasses reuse the notification helper they inherit from Transaction.
' DataMember Order values, together with the base-before-derived rule, fix the element order on
' the wire. The KnownType on BankcardTransaction lets a BankcardTransactionPro travel wherever a
' BankcardTransaction is declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace EvoTransactionProc
    
    ''' <summary>
    ''' The DataContract Name and Namespace, not the .NET class name, decide the XML element name
    ''' and namespace. Renaming the class leaves the wire format unchanged, but editing either
    ''' attribute value breaks exchange with the other side. None of the three members sets an
    ''' Order, so all share the default and are written alphabetically: Comment, Description,
    ''' Reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions", Name:="TransactionReportingData")>  _
    Public Class TransactionReportingData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements the contract does not know, captured on read and written back on
        ''' write through ExtensionData. NonSerialized keeps this slot out of formatter-based
        ''' runtime serialization, which the Serializable attribute on the class enables.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter-based stream that lacks this field still deserialize; the
        ''' field is then left as Nothing. The same holds for the other optional fields below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CommentField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReferenceField As String
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters never need a subscriber
        ''' check.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The serializer fills this during deserialization and reads it back during serialization.
        ''' Unlike the data properties, its setter raises no PropertyChanged, so bindings never see
        ''' extension data change.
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
        Public Property Comment() As String
            Get
                Return Me.CommentField
            End Get
            Set
                ' ReferenceEquals compares instances, not text. Assigning Nothing over Nothing
                ' raises nothing, and assigning the same String object again raises nothing. A
                ' different String instance with equal text, such as one built at run time, counts
                ' as a change and raises the event again.
                If (Object.ReferenceEquals(Me.CommentField, value) <> true) Then
                    Me.CommentField = value
                    ' The field is updated before the event is raised, so a handler that reads
                    ' Comment back already sees the new value.
                    Me.RaisePropertyChanged("Comment")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                ' Same identity test as Comment: only a different String instance, or a switch
                ' between Nothing and a value, stores and notifies.
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Reference() As String
            Get
                Return Me.ReferenceField
            End Get
            Set
                ' Reference follows the same rule: identity decides, so re-assigning an equal but
                ' separate string still raises PropertyChanged("Reference").
                If (Object.ReferenceEquals(Me.ReferenceField, value) <> true) Then
                    Me.ReferenceField = value
                    Me.RaisePropertyChanged("Reference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The name passed here must match the property name exactly, because listeners such as
        ''' data binding look the property up by that string. Handlers run synchronously on the
        ''' setter's thread before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one optional Unmanaged member under the element name Unmanaged. It has its own
    ''' ExtensionData slot, so unknown sibling elements inside an Addendum survive a round trip.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions", Name:="Addendum")>  _
    Public Class Addendum
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept out of formatter-based serialization in the same way as the reporting data's slot,
        ''' and used only through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UnmanagedField As Unmanaged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Unmanaged() As Unmanaged
            Get
                Return Me.UnmanagedField
            End Get
            Set
                ' Unmanaged is compared by reference, so replacing it with a new object holding
                ' the same content still counts as a change and notifies. Mutating the existing
                ' Unmanaged object in place raises nothing here.
                If (Object.ReferenceEquals(Me.UnmanagedField, value) <> true) Then
                    Me.UnmanagedField = value
                    Me.RaisePropertyChanged("Unmanaged")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A private copy of the notification helper, identical in effect to the one in
        ''' TransactionReportingData, because Addendum derives only from Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Extends Transaction. Its own members live in the ElectronicChecking namespace, while
    ''' inherited members keep the base contract's namespace. The serializer writes base members
    ''' first, then these two alphabetically: TenderData, TransactionData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking", Name:="ElectronicCheckingTransaction")>  _
    Public Class ElectronicCheckingTransaction
        Inherits Transaction
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TenderDataField As ElectronicCheckingTenderData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionDataField As ElectronicCheckingTransactionData
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TenderData() As ElectronicCheckingTenderData
            Get
                Return Me.TenderDataField
            End Get
            Set
                ' Identity comparison again: a new tender-data object with equal content is still
                ' stored and announced, while edits inside the current object are not seen by this
                ' setter.
                If (Object.ReferenceEquals(Me.TenderDataField, value) <> true) Then
                    Me.TenderDataField = value
                    ' RaisePropertyChanged is not declared in this class; the call resolves to the
                    ' member inherited from Transaction, so listeners subscribe on the base event.
                    Me.RaisePropertyChanged("TenderData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionData() As ElectronicCheckingTransactionData
            Get
                Return Me.TransactionDataField
            End Get
            Set
                ' Same pattern for the transaction data: the field is replaced first, then the
                ' notification is raised through the inherited helper.
                If (Object.ReferenceEquals(Me.TransactionDataField, value) <> true) Then
                    Me.TransactionDataField = value
                    Me.RaisePropertyChanged("TransactionData")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Extends Transaction with stored-value tender and transaction data under the StoredValue
    ''' namespace. Element order is base members first, then TenderData before TransactionData
    ''' alphabetically.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue", Name:="StoredValueTransaction")>  _
    Public Class StoredValueTransaction
        Inherits Transaction
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TenderDataField As StoredValueTenderData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionDataField As StoredValueTransactionData
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TenderData() As StoredValueTenderData
            Get
                Return Me.TenderDataField
            End Get
            Set
                ' A change is detected by instance identity only, so reassigning the same
                ' StoredValueTenderData object is silent.
                If (Object.ReferenceEquals(Me.TenderDataField, value) <> true) Then
                    Me.TenderDataField = value
                    Me.RaisePropertyChanged("TenderData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionData() As StoredValueTransactionData
            Get
                Return Me.TransactionDataField
            End Get
            Set
                ' Raises through the inherited helper after the field is replaced, keeping the
                ' same order as every other setter.
                If (Object.ReferenceEquals(Me.TransactionDataField, value) <> true) Then
                    Me.TransactionDataField = value
                    Me.RaisePropertyChanged("TransactionData")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' KnownType registers BankcardTransactionPro with the serializer. A member or parameter typed
    ''' BankcardTransaction can then carry a Pro instance, which is written with an xsi:type marker
    ''' and read back as the derived class. Without this attribute, serializing a Pro instance
    ''' through the base type fails with an unknown-type error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard", Name:="BankcardTransaction"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransactionPro))>  _
    Public Class BankcardTransaction
        Inherits Transaction
        
        ''' <summary>
        ''' The three bankcard members have no Order, so after the Transaction members they are
        ''' written alphabetically: ApplicationConfigurationData, TenderData, TransactionData.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationConfigurationDataField As BankcardApplicationConfigurationData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TenderDataField As BankcardTenderData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionDataField As BankcardTransactionData
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationConfigurationData() As BankcardApplicationConfigurationData
            Get
                Return Me.ApplicationConfigurationDataField
            End Get
            Set
                ' Identity test, as elsewhere. Swapping in a fresh configuration object notifies
                ' even when its content matches the old one.
                If (Object.ReferenceEquals(Me.ApplicationConfigurationDataField, value) <> true) Then
                    Me.ApplicationConfigurationDataField = value
                    Me.RaisePropertyChanged("ApplicationConfigurationData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TenderData() As BankcardTenderData
            Get
                Return Me.TenderDataField
            End Get
            Set
                ' Tender data follows the same store-then-notify sequence via the helper inherited
                ' from Transaction.
                If (Object.ReferenceEquals(Me.TenderDataField, value) <> true) Then
                    Me.TenderDataField = value
                    Me.RaisePropertyChanged("TenderData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionData() As BankcardTransactionData
            Get
                Return Me.TransactionDataField
            End Get
            Set
                ' TransactionData is replaced and announced only when the new reference differs
                ' from the held one.
                If (Object.ReferenceEquals(Me.TransactionDataField, value) <> true) Then
                    Me.TransactionDataField = value
                    Me.RaisePropertyChanged("TransactionData")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds interchange data to a bankcard transaction, in the Bankcard/Pro namespace. The
    ''' serializer writes Transaction members, then BankcardTransaction members, and only then
    ''' InterchangeData, so this element always comes last.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro", Name:="BankcardTransactionPro")>  _
    Public Class BankcardTransactionPro
        Inherits BankcardTransaction
        
        ''' <summary>
        ''' Stays Nothing when the incoming XML has no InterchangeData element, because the member
        ''' is optional.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InterchangeDataField As BankcardInterchangeData
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InterchangeData() As BankcardInterchangeData
            Get
                Return Me.InterchangeDataField
            End Get
            Set
                ' The store-then-notify setter reaches RaisePropertyChanged through two levels of
                ' inheritance.
                If (Object.ReferenceEquals(Me.InterchangeDataField, value) <> true) Then
                    Me.InterchangeDataField = value
                    Me.RaisePropertyChanged("InterchangeData")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Member order here is explicit. Name has no Order and is written first, then Address (1),
    ''' InternationalAddress (2), BusinessName (3), Phone (4), Fax (5) and Email (6). A new member
    ''' must take an Order that places it where the service's schema expects, or the element
    ''' sequence shifts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions", Name:="CustomerInfo")>  _
    Public Class CustomerInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As NameInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressField As AddressInfo
        
        ''' <summary>
        ''' Address and InternationalAddress are independent fields. When both are set, both are
        ''' written, Address first by its lower Order.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InternationalAddressField As InternationalAddressInfo
        
        ''' <summary>
        ''' The contact strings are stored exactly as given; no format or length check happens
        ''' anywhere in this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BusinessNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PhoneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FaxField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As NameInfo
            Get
                Return Me.NameField
            End Get
            Set
                ' Name is compared by reference, so only assigning a different NameInfo object, or
                ' Nothing, triggers PropertyChanged("Name").
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property Address() As AddressInfo
            Get
                Return Me.AddressField
            End Get
            Set
                ' Replacing the AddressInfo object notifies. Editing Street1 or other members on
                ' the existing object raises only the AddressInfo's own event, not this one.
                If (Object.ReferenceEquals(Me.AddressField, value) <> true) Then
                    Me.AddressField = value
                    Me.RaisePropertyChanged("Address")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property InternationalAddress() As InternationalAddressInfo
            Get
                Return Me.InternationalAddressField
            End Get
            Set
                ' Same identity rule for the international address object.
                If (Object.ReferenceEquals(Me.InternationalAddressField, value) <> true) Then
                    Me.InternationalAddressField = value
                    Me.RaisePropertyChanged("InternationalAddress")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property BusinessName() As String
            Get
                Return Me.BusinessNameField
            End Get
            Set
                ' String identity decides, so re-assigning the same business name from a freshly
                ' built string still notifies.
                If (Object.ReferenceEquals(Me.BusinessNameField, value) <> true) Then
                    Me.BusinessNameField = value
                    Me.RaisePropertyChanged("BusinessName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property Phone() As String
            Get
                Return Me.PhoneField
            End Get
            Set
                ' Phone follows the same rule.
                If (Object.ReferenceEquals(Me.PhoneField, value) <> true) Then
                    Me.PhoneField = value
                    Me.RaisePropertyChanged("Phone")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property Fax() As String
            Get
                Return Me.FaxField
            End Get
            Set
                ' Fax follows the same rule.
                If (Object.ReferenceEquals(Me.FaxField, value) <> true) Then
                    Me.FaxField = value
                    Me.RaisePropertyChanged("Fax")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property Email() As String
            Get
                Return Me.EmailField
            End Get
            Set
                ' Email, the last member by Order, uses the same store-then-notify sequence.
                If (Object.ReferenceEquals(Me.EmailField, value) <> true) Then
                    Me.EmailField = value
                    Me.RaisePropertyChanged("Email")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners on a CustomerInfo hear only about its own seven members, never about changes
        ''' inside the nested NameInfo or AddressInfo objects.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Extends TransactionCustomerData with extra billing details in the ElectronicChecking
    ''' namespace. Base members are written first, then AdditionalBillingData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking", Name:="ElectronicCheckingCustomerData")>  _
    Public Class ElectronicCheckingCustomerData
        Inherits TransactionCustomerData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdditionalBillingDataField As PersonalInfo
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AdditionalBillingData() As PersonalInfo
            Get
                Return Me.AdditionalBillingDataField
            End Get
            Set
                ' The PersonalInfo object is compared by identity and announced through the helper
                ' inherited from TransactionCustomerData.
                If (Object.ReferenceEquals(Me.AdditionalBillingDataField, value) <> true) Then
                    Me.AdditionalBillingDataField = value
                    Me.RaisePropertyChanged("AdditionalBillingData")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Title has no Order and is written first. First (1), Middle (2), Last (3) and Suffix (4)
    ''' follow in that sequence, which matches a conventional name layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions", Name:="NameInfo")>  _
    Public Class NameInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Every name part is optional; a missing element leaves its field as Nothing rather than
        ''' an empty string.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TitleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirstField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MiddleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuffixField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Title() As String
            Get
                Return Me.TitleField
            End Get
            Set
                ' Identity test: setting Title to Nothing when it is already Nothing raises no
                ' event.
                If (Object.ReferenceEquals(Me.TitleField, value) <> true) Then
                    Me.TitleField = value
                    Me.RaisePropertyChanged("Title")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property First() As String
            Get
                Return Me.FirstField
            End Get
            Set
                ' First is replaced and announced only when a different instance arrives.
                If (Object.ReferenceEquals(Me.FirstField, value) <> true) Then
                    Me.FirstField = value
                    Me.RaisePropertyChanged("First")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property Middle() As String
            Get
                Return Me.MiddleField
            End Get
            Set
                ' Middle follows the same pattern.
                If (Object.ReferenceEquals(Me.MiddleField, value) <> true) Then
                    Me.MiddleField = value
                    Me.RaisePropertyChanged("Middle")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property Last() As String
            Get
                Return Me.LastField
            End Get
            Set
                ' Last follows the same pattern.
                If (Object.ReferenceEquals(Me.LastField, value) <> true) Then
                    Me.LastField = value
                    Me.RaisePropertyChanged("Last")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property Suffix() As String
            Get
                Return Me.SuffixField
            End Get
            Set
                ' Suffix follows the same pattern.
                If (Object.ReferenceEquals(Me.SuffixField, value) <> true) Then
                    Me.SuffixField = value
                    Me.RaisePropertyChanged("Suffix")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each NameInfo raises its own events; a containing CustomerInfo is not told when a name
        ''' part changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Street1 and Street2 both lack an Order, so both take the default and are sorted
    ''' alphabetically, Street1 before Street2, ahead of every ordered member. City follows at Order
    ''' 2 and CountryCode closes at 6; no member uses Order 1, so the explicit values need not be
    ''' contiguous.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions", Name:="AddressInfo")>  _
    Public Class AddressInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Street1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Street2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CityField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StateProvinceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PostalCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountyField As String
        
        ''' <summary>
        ''' Unlike the other members, CountryCodeField is typed TypeISOCountryCodeA3 rather than
        ''' String.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryCodeField As TypeISOCountryCodeA3
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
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
                ' Identity comparison: re-assigning the same string object to Street1 is silent.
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
                ' Street2 follows the same rule.
                If (Object.ReferenceEquals(Me.Street2Field, value) <> true) Then
                    Me.Street2Field = value
                    Me.RaisePropertyChanged("Street2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property City() As String
            Get
                Return Me.CityField
            End Get
            Set
                ' City is compared by reference too.
                If (Object.ReferenceEquals(Me.CityField, value) <> true) Then
                    Me.CityField = value
                    Me.RaisePropertyChanged("City")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property StateProvince() As String
            Get
                Return Me.StateProvinceField
            End Get
            Set
                ' StateProvince is stored as given, with no check against CountryCode.
                If (Object.ReferenceEquals(Me.StateProvinceField, value) <> true) Then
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
                ' PostalCode is kept as text, so leading zeros survive; it is compared by identity
                ' like the other strings.
                If (Object.ReferenceEquals(Me.PostalCodeField, value) <> true) Then
                    Me.PostalCodeField = value
                    Me.RaisePropertyChanged("PostalCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property County() As String
            Get
                Return Me.CountyField
            End Get
            Set
                ' County follows the same store-then-notify pattern.
                If (Object.ReferenceEquals(Me.CountyField, value) <> true) Then
                    Me.CountyField = value
                    Me.RaisePropertyChanged("County")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property CountryCode() As TypeISOCountryCodeA3
            Get
                Return Me.CountryCodeField
            End Get
            Set
                ' Only this setter compares with Equals instead of ReferenceEquals, so assigning a
                ' value equal to the stored one raises nothing. Setting the same country code
                ' twice notifies only on the first assignment.
                If (Me.CountryCodeField.Equals(value) <> true) Then
                    Me.CountryCodeField = value
                    Me.RaisePropertyChanged("CountryCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners on an AddressInfo receive one PropertyChanged per changed member, carrying
        ''' that member's exact property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
