' Declares five serializable classes that hold merchant settings for bankcard, electronic checking
' and stored value processing, default bankcard transaction settings, and a pair of token strings,
' each mapped to an XML element by its DataContract attribute. Every class follows one pattern: a
' private backing field per value, a DataMember property whose setter stores a new value and then
' raises PropertyChanged with the property's name, and an ExtensionData slot that keeps
' unrecognized XML so a deserialized object can be written back without losing it. The classes
' share no state and need no call order; a caller builds or receives an instance and reads or
' assigns properties freely.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace EVOServiceInfo
    
    ''' <summary>
    ''' The DataContract Name and Namespace fix the XML element name and namespace that
    ''' DataContractSerializer reads and writes, so changing either stops this class matching the
    ''' XML exchanged with the other side. Serializable, together with the NonSerialized and
    ''' OptionalField markers below, applies only to the runtime's binary formatters, a path
    ''' separate from the data contract one. DebuggerStepThrough makes the debugger step over these
    ''' members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardMerchantData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class BankcardMerchantData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements the contract does not recognize: DataContractSerializer stores them
        ''' here on read and writes them back on output. NonSerialized keeps the field out of binary
        ''' formatting, so a binary copy of the object does not carry those elements.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField, used on every data field in these classes, lets binary deserialization of
        ''' a stream that lacks the field succeed and leave the field at its default, which is
        ''' Nothing for the String fields.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ABANumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AcquirerBINField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AgentBankField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AgentChainField As String
        
        ''' <summary>
        ''' Starts False and, as a Boolean, is never Nothing, so the data contract writer emits an
        ''' element for it even when no caller has assigned it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AggregatorField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ClientNumberField As String
        
        ''' <summary>
        ''' Starts at the default value of IndustryType until it is assigned or read from XML; the
        ''' setter below compares it with Equals, not by reference.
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
        
        ''' <summary>
        ''' The serializer assigns this while reading, so the setter just stores the object with no
        ''' change check and raises no PropertyChanged. BrowsableAttribute(false) hides it from
        ''' property grids. On an instance created in code it stays Nothing until something sets it.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember with no Name uses the property name as the XML element name. With no Order,
        ''' the serializer writes and expects these members in ordinal alphabetical order rather
        ''' than declaration order. The declarations here happen to follow that order, with
        ''' ABANumber ahead of AcquirerBIN because uppercase B (0x42) sorts before lowercase c
        ''' (0x63).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ABANumber() As String
            Get
                Return Me.ABANumberField
            End Get
            Set
                ' Object.ReferenceEquals tests identity, not content. Assigning a different String
                ' instance with the same characters still stores it and raises the event, while
                ' assigning the very same instance, or Nothing when the field is already Nothing,
                ' does nothing.
                If (Object.ReferenceEquals(Me.ABANumberField, value) <> true) Then
                    Me.ABANumberField = value
                    ' The literal must equal the property name; after a rename it has to change
                    ' too, or listeners that filter on the name will not see the update. The field
                    ' is written first, so handlers that read ABANumber already get the new value.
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
        
        ''' <summary>
        ''' Aggregator follows AgentBank and AgentChain in wire order because at the third character
        ''' e (0x65) sorts before g (0x67).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Aggregator() As Boolean
            Get
                Return Me.AggregatorField
            End Get
            Set
                ' Value comparison through Equals: on a new instance, assigning False leaves the
                ' field False and raises nothing, while assigning True stores it and raises one
                ' PropertyChanged. A second True assignment then raises nothing.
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
                ' Uses the same Equals test as the Boolean properties, so reassigning an equal
                ' IndustryType value raises no event.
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
        
        ''' <summary>
        ''' Stored as one String; nothing in this class splits, parses or checks the codes, so
        ''' whatever text is assigned is kept and serialized as is.
        ''' </summary>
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
        ''' Ordinal ordering puts SIC before SecondaryTerminalId, since their second characters
        ''' compare as I (0x49) against e (0x65); the declaration order matches this.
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
        ''' Held as text like the other String members, so no numeric range or format is enforced on
        ''' the offset here.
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
        ''' Declaring the event makes VB create the hidden delegate field PropertyChangedEvent that
        ''' RaisePropertyChanged reads; handlers added with AddHandler are combined into that
        ''' delegate.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every data property setter only after its backing field has changed; it is
        ''' Protected, so a derived class can raise notifications for its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local before the Nothing test means a handler removed on
            ' another thread between the test and the call cannot turn the invocation into a call
            ' on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread with Me as sender. An
                ' exception from a handler propagates out of the setter, but by then the new value
                ' has already been stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Separate class with its own three members and the same change-notification and
    ''' extension-data pattern; it shares no base type with BankcardMerchantData.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicCheckingMerchantData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class ElectronicCheckingMerchantData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrginatorIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProductIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SiteIdField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name comes verbatim from the property name, so OrginatorId is the name
        ''' matched in the XML; renaming the property changes what the serializer reads and writes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OrginatorId() As String
            Get
                Return Me.OrginatorIdField
            End Get
            Set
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
                If (Object.ReferenceEquals(Me.SiteIdField, value) <> true) Then
                    Me.SiteIdField = value
                    Me.RaisePropertyChanged("SiteId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same snapshot-then-invoke handling as in BankcardMerchantData; each class keeps its own
        ''' copy because the classes share no base class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses a subset of the BankcardMerchantData member names but is an unrelated class, so values
    ''' have to be copied property by property between the two.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueMerchantData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class StoredValueMerchantData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ClientNumberField As String
        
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
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without Order these five members sort ordinally as ClientNumber, IndustryType, SIC,
        ''' StoreId, TerminalId, with SIC before StoreId because I (0x49) precedes t (0x74).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ClientNumber() As String
            Get
                Return Me.ClientNumberField
            End Get
            Set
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
                ' Equals-based check like the Bankcard version of IndustryType; the two classes
                ' hold their IndustryType values independently.
                If (Me.IndustryTypeField.Equals(value) <> true) Then
                    Me.IndustryTypeField = value
                    Me.RaisePropertyChanged("IndustryType")
                End If
            End Set
        End Property
        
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
        ''' Members with an Order are written after all members without one, so AgentChain goes last
        ''' on the wire: ClientNumber, IndustryType, SIC, StoreId, TerminalId, AgentChain, although
        ''' alphabetically it would come first. An incoming AgentChain element in any other position
        ''' is not matched to this property and ends up in ExtensionData. The number 5 matters only
        ''' against other ordered members, and this class has none.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' All five members are compared through Equals, so none of these setters takes the reference
    ''' path. Ordinal ordering gives CurrencyCode, CustomerPresent, EntryMode, RequestACI,
    ''' RequestAdvice, with CurrencyCode first because r (0x72) precedes s (0x73), and RequestACI
    ''' ahead of RequestAdvice because C (0x43) precedes d (0x64).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTransactionDataDefaults", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class BankcardTransactionDataDefaults
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Starts at the default of TypeISOCurrencyCodeA3 and, like the other four fields, gets an
        ''' element on output whether or not a caller ever set it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CurrencyCodeField As TypeISOCurrencyCodeA3
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerPresentField As CustomerPresent
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntryModeField As EntryMode
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RequestACIField As RequestACI
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RequestAdviceField As RequestAdvice
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A PropertyChanged listener receives only the name CurrencyCode, not the old or new
        ''' value, so it has to read the property again to learn what was stored.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CurrencyCode() As TypeISOCurrencyCodeA3
            Get
                Return Me.CurrencyCodeField
            End Get
            Set
                If (Me.CurrencyCodeField.Equals(value) <> true) Then
                    Me.CurrencyCodeField = value
                    Me.RaisePropertyChanged("CurrencyCode")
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
        Public Property RequestACI() As RequestACI
            Get
                Return Me.RequestACIField
            End Get
            Set
                If (Me.RequestACIField.Equals(value) <> true) Then
                    Me.RequestACIField = value
                    Me.RaisePropertyChanged("RequestACI")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RequestAdvice() As RequestAdvice
            Get
                Return Me.RequestAdviceField
            End Get
            Set
                If (Me.RequestAdviceField.Equals(value) <> true) Then
                    Me.RequestAdviceField = value
                    Me.RaisePropertyChanged("RequestAdvice")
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
    
    ''' <summary>
    ''' The Namespace is one string literal split across two lines with &amp; and a line
    ''' continuation, joined at compile time. It differs from the ServiceInformation namespace of
    ''' the four classes above, so TokenResponse elements only match XML in that namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TokenResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/EvoSnap.General.Security.Sts.Trust.E"& _ 
        "xt.DataContracts"),  _
     System.SerializableAttribute()>  _
    Public Class TokenResponse
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SessionTokenField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserAccessTokenField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SessionToken precedes UserAccessToken in the ordinal order used on the wire, since S
        ''' (0x53) comes before U (0x55).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SessionToken() As String
            Get
                Return Me.SessionTokenField
            End Get
            Set
                ' Only a new String reference triggers storage and notification, so listeners see
                ' each assignment that replaces the instance, even one carrying identical text.
                If (Object.ReferenceEquals(Me.SessionTokenField, value) <> true) Then
                    Me.SessionTokenField = value
                    Me.RaisePropertyChanged("SessionToken")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserAccessToken() As String
            Get
                Return Me.UserAccessTokenField
            End Get
            Set
                ' Assigning Nothing after a token was set is a reference change, so it clears the
                ' field and raises PropertyChanged like any other assignment.
                If (Object.ReferenceEquals(Me.UserAccessTokenField, value) <> true) Then
                    Me.UserAccessTokenField = value
                    Me.RaisePropertyChanged("UserAccessToken")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same snapshot-then-invoke pattern as the other four classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
