' Holds a merchant's service profile as serializable data-contract classes. The root
' MerchantProfile carries identifiers and a timestamp, and links by reference to nested objects
' for merchant details and address, transaction defaults, service credentials and hosted-payment
' settings. A serializer reads and fills each object through its properties marked as data
' members, writing elements in the sequence set by their Order values. Incoming elements that
' match no member are kept in each object's ExtensionData, so they survive a read-then-write round
' trip. Every class uses the same pattern: a private backing field per member, a setter that
' stores and notifies only when the value differs, and a RaisePropertyChanged helper that fires
' INotifyPropertyChanged. Because objects are linked only by reference, a change inside a nested
' object notifies that object's listeners and not the parent's.
Option Strict On
Option Explicit On


Namespace EVOServiceInfo
    
    ''' <summary>
    ''' Root of the profile graph. The serializer matches the contract Name and namespace against
    ''' the remote schema, so renaming the .NET class is harmless, but editing these attribute
    ''' values breaks exchange with the service. DebuggerStepThrough makes the debugger step over
    ''' these accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MerchantProfile", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class MerchantProfile
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Receives elements that the data-contract serializer found in incoming data but could not
        ''' map to any member, so they can be written back out unchanged. NonSerialized keeps it out
        ''' of binary serialization, so only the data-contract path preserves these elements.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization succeed on a stream that lacks this field,
        ''' leaving it at its default, which is Nothing for String.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProfileIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastUpdatedField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MerchantDataField As MerchantProfileMerchantData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionDataField As MerchantProfileTransactionData
        
        ''' <summary>
        ''' Stored as a plain array. Callers share the array reference the getter returns, so edits
        ''' through it reach this object without a change notification.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RestrictedOperationsField() As TypeRestrictedOperation
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceCredentialsField As ServiceCredentials
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HostedPaymentsField As HostedPayments
        
        ''' <summary>
        ''' Used by the serializer, not by application code. Unlike the data members, the setter
        ''' stores unconditionally and raises no PropertyChanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Members without an Order value are written first, sorted alphabetically. That is why
        ''' ProfileId, ServiceId and ServiceName precede every ordered member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProfileId() As String
            Get
                Return Me.ProfileIdField
            End Get
            Set
                ' The change check is by reference, not by text. Assigning a different String
                ' instance with identical characters still stores it and raises PropertyChanged.
                ' Assigning Nothing over Nothing raises nothing, because ReferenceEquals(Nothing,
                ' Nothing) is True.
                If (Object.ReferenceEquals(Me.ProfileIdField, value) <> true) Then
                    Me.ProfileIdField = value
                    Me.RaisePropertyChanged("ProfileId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceId() As String
            Get
                Return Me.ServiceIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceIdField, value) <> true) Then
                    Me.ServiceIdField = value
                    Me.RaisePropertyChanged("ServiceId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceName() As String
            Get
                Return Me.ServiceNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceNameField, value) <> true) Then
                    Me.ServiceNameField = value
                    Me.RaisePropertyChanged("ServiceName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Ordered members follow the unordered ones in ascending Order. A profile therefore
        ''' serializes as ProfileId, ServiceId, ServiceName, LastUpdated (3), MerchantData (4),
        ''' TransactionData (5), RestrictedOperations (6), ServiceCredentials (7), HostedPayments
        ''' (8). Changing an Order value reorders the elements on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property LastUpdated() As Date
            Get
                Return Me.LastUpdatedField
            End Get
            Set
                ' Date is compared by value through Equals, which looks only at ticks. Reassigning
                ' the same instant raises no event, even if its Kind differs from the stored
                ' value.
                If (Me.LastUpdatedField.Equals(value) <> true) Then
                    Me.LastUpdatedField = value
                    Me.RaisePropertyChanged("LastUpdated")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property MerchantData() As MerchantProfileMerchantData
            Get
                Return Me.MerchantDataField
            End Get
            Set
                ' Replacing the nested object raises MerchantData here. Editing a property of the
                ' existing nested object raises only on that object, so listeners on the profile
                ' must also subscribe to the child to see such edits.
                If (Object.ReferenceEquals(Me.MerchantDataField, value) <> true) Then
                    Me.MerchantDataField = value
                    Me.RaisePropertyChanged("MerchantData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property TransactionData() As MerchantProfileTransactionData
            Get
                Return Me.TransactionDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TransactionDataField, value) <> true) Then
                    Me.TransactionDataField = value
                    Me.RaisePropertyChanged("TransactionData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property RestrictedOperations() As TypeRestrictedOperation()
            Get
                Return Me.RestrictedOperationsField
            End Get
            Set
                ' Only swapping in another array instance counts as a change. Writing into an
                ' element of the current array, or assigning the same array again, raises nothing.
                If (Object.ReferenceEquals(Me.RestrictedOperationsField, value) <> true) Then
                    Me.RestrictedOperationsField = value
                    Me.RaisePropertyChanged("RestrictedOperations")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property ServiceCredentials() As ServiceCredentials
            Get
                Return Me.ServiceCredentialsField
            End Get
            Set
                ' A new credentials object triggers the notification. Changing Username or
                ' Password on the current object notifies only that object's own listeners.
                If (Object.ReferenceEquals(Me.ServiceCredentialsField, value) <> true) Then
                    Me.ServiceCredentialsField = value
                    Me.RaisePropertyChanged("ServiceCredentials")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property HostedPayments() As HostedPayments
            Get
                Return Me.HostedPaymentsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HostedPaymentsField, value) <> true) Then
                    Me.HostedPaymentsField = value
                    Me.RaisePropertyChanged("HostedPayments")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden delegate field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can raise it too. The argument must match the property name
        ''' exactly, because listeners such as data bindings filter on that string; a misspelt name
        ''' silently updates nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first. A handler that unsubscribes on another
            ' thread between the null check and the call then cannot turn the invocation into a
            ' call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate field is Nothing, so the setter costs only the
            ' store and this check.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Merchant contact, identity and address details, plus one object per service family. A
    ''' profile reaches it through MerchantProfile.MerchantData, and any of its members may be
    ''' Nothing when the incoming data omits them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MerchantProfileMerchantData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class MerchantProfileMerchantData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerServiceInternetField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerServicePhoneField As String
        
        ''' <summary>
        ''' Its setter compares through Equals rather than by reference, unlike the String and
        ''' object members.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LanguageField As TypeISOLanguageCodeA3
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressField As AddressInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MerchantIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PhoneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TaxIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BankcardMerchantDataField As BankcardMerchantData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ElectronicCheckingMerchantDataField As ElectronicCheckingMerchantData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StoredValueMerchantDataField As StoredValueMerchantData
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three unordered members sort alphabetically as CustomerServiceInternet,
        ''' CustomerServicePhone, Language. They are followed by Address (3) through
        ''' StoredValueMerchantData (10) in Order sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerServiceInternet() As String
            Get
                Return Me.CustomerServiceInternetField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CustomerServiceInternetField, value) <> true) Then
                    Me.CustomerServiceInternetField = value
                    Me.RaisePropertyChanged("CustomerServiceInternet")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerServicePhone() As String
            Get
                Return Me.CustomerServicePhoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CustomerServicePhoneField, value) <> true) Then
                    Me.CustomerServicePhoneField = value
                    Me.RaisePropertyChanged("CustomerServicePhone")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Language() As TypeISOLanguageCodeA3
            Get
                Return Me.LanguageField
            End Get
            Set
                ' Equals compares the stored and new values, so assigning an equal language value
                ' again leaves the field untouched and raises no event.
                If (Me.LanguageField.Equals(value) <> true) Then
                    Me.LanguageField = value
                    Me.RaisePropertyChanged("Language")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Address is a nested AddressInfo held by reference. Street or city edits inside it raise
        ''' on the AddressInfo only, not here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property Address() As AddressInfo
            Get
                Return Me.AddressField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AddressField, value) <> true) Then
                    Me.AddressField = value
                    Me.RaisePropertyChanged("Address")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property MerchantId() As String
            Get
                Return Me.MerchantIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MerchantIdField, value) <> true) Then
                    Me.MerchantIdField = value
                    Me.RaisePropertyChanged("MerchantId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property Phone() As String
            Get
                Return Me.PhoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PhoneField, value) <> true) Then
                    Me.PhoneField = value
                    Me.RaisePropertyChanged("Phone")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property TaxId() As String
            Get
                Return Me.TaxIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TaxIdField, value) <> true) Then
                    Me.TaxIdField = value
                    Me.RaisePropertyChanged("TaxId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Bankcard, electronic checking and stored value each have a separate object. The setters
        ''' do not keep them consistent with each other, so each can be set, cleared or replaced on
        ''' its own.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property BankcardMerchantData() As BankcardMerchantData
            Get
                Return Me.BankcardMerchantDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BankcardMerchantDataField, value) <> true) Then
                    Me.BankcardMerchantDataField = value
                    Me.RaisePropertyChanged("BankcardMerchantData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property ElectronicCheckingMerchantData() As ElectronicCheckingMerchantData
            Get
                Return Me.ElectronicCheckingMerchantDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ElectronicCheckingMerchantDataField, value) <> true) Then
                    Me.ElectronicCheckingMerchantDataField = value
                    Me.RaisePropertyChanged("ElectronicCheckingMerchantData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property StoredValueMerchantData() As StoredValueMerchantData
            Get
                Return Me.StoredValueMerchantDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StoredValueMerchantDataField, value) <> true) Then
                    Me.StoredValueMerchantDataField = value
                    Me.RaisePropertyChanged("StoredValueMerchantData")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Takes the same snapshot of the hidden event field before the null check, for the
            ' same threading reason as in MerchantProfile.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps a single member, BankcardTransactionDataDefaults, and is reached through
    ''' MerchantProfile.TransactionData. Members added here later would need Order values to control
    ''' where they appear relative to this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MerchantProfileTransactionData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class MerchantProfileTransactionData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Preserves unknown incoming elements for the round trip, like the other ExtensionData
        ''' fields. Binary serialization skips it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BankcardTransactionDataDefaultsField As BankcardTransactionDataDefaults
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BankcardTransactionDataDefaults() As BankcardTransactionDataDefaults
            Get
                Return Me.BankcardTransactionDataDefaultsField
            End Get
            Set
                ' A reference check, so reassigning the same defaults object raises nothing even
                ' if its contents were edited in between.
                If (Object.ReferenceEquals(Me.BankcardTransactionDataDefaultsField, value) <> true) Then
                    Me.BankcardTransactionDataDefaultsField = value
                    Me.RaisePropertyChanged("BankcardTransactionDataDefaults")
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
    ''' A username and password pair, stored and serialized as ordinary String members.
    ''' MerchantProfile holds it through its ServiceCredentials property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ServiceCredentials", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class ServiceCredentials
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PasswordField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsernameField As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Neither member has an Order value, so alphabetical sorting puts Password before Username
        ''' on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Password() As String
            Get
                Return Me.PasswordField
            End Get
            Set
                ' Like the other String setters, this checks reference identity. Assigning the
                ' same text from a newly built string still raises PropertyChanged("Password").
                If (Object.ReferenceEquals(Me.PasswordField, value) <> true) Then
                    Me.PasswordField = value
                    Me.RaisePropertyChanged("Password")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Username() As String
            Get
                Return Me.UsernameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UsernameField, value) <> true) Then
                    Me.UsernameField = value
                    Me.RaisePropertyChanged("Username")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same snapshot of the event field as the other classes, so a concurrent unsubscribe
            ' cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A pair of String settings, Code and Key, reached through MerchantProfile.HostedPayments.
    ''' Both are unordered, so they serialize alphabetically with Code first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="HostedPayments", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class HostedPayments
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KeyField As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Code() As String
            Get
                Return Me.CodeField
            End Get
            Set
                ' Only a different string instance, or a switch between Nothing and a string,
                ' stores and notifies; reassigning the current instance is a no-op.
                If (Object.ReferenceEquals(Me.CodeField, value) <> true) Then
                    Me.CodeField = value
                    Me.RaisePropertyChanged("Code")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Key() As String
            Get
                Return Me.KeyField
            End Get
            Set
                ' Same reference check as Code. Clearing Key to Nothing raises an event only if it
                ' currently holds a string.
                If (Object.ReferenceEquals(Me.KeyField, value) <> true) Then
                    Me.KeyField = value
                    Me.RaisePropertyChanged("Key")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises PropertyChanged for Code or Key using the same copy-then-check sequence as
            ' the other classes.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A postal address used by MerchantProfileMerchantData.Address. StateProvince and CountryCode
    ''' are compared with Equals, while the String parts use reference checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AddressInfo", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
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
        Private StateProvinceField As TypeStateProvince
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PostalCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryCodeField As TypeISOCountryCodeA3
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Street1 and Street2 carry no Order and sort alphabetically, so they come first, with
        ''' Street1 before Street2.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Street1() As String
            Get
                Return Me.Street1Field
            End Get
            Set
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
                If (Object.ReferenceEquals(Me.Street2Field, value) <> true) Then
                    Me.Street2Field = value
                    Me.RaisePropertyChanged("Street2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' City (2), StateProvince (3), PostalCode (4) and CountryCode (5) follow the two street
        ''' lines in ascending Order. The full element sequence is Street1, Street2, City,
        ''' StateProvince, PostalCode, CountryCode.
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
                ' Compared through Equals on the stored value, so setting the state or province to
                ' the value it already holds raises no event.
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
                ' Reference comparison, so a postal code rebuilt as a new string with the same
                ' digits still raises PropertyChanged.
                If (Object.ReferenceEquals(Me.PostalCodeField, value) <> true) Then
                    Me.PostalCodeField = value
                    Me.RaisePropertyChanged("PostalCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property CountryCode() As TypeISOCountryCodeA3
            Get
                Return Me.CountryCodeField
            End Get
            Set
                ' Same value comparison as StateProvince: only a differing country value is stored
                ' and announced.
                If (Me.CountryCodeField.Equals(value) <> true) Then
                    Me.CountryCodeField = value
                    Me.RaisePropertyChanged("CountryCode")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The final copy of the shared helper. Listeners receive this AddressInfo as sender,
            ' not the merchant data or profile that references it.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
