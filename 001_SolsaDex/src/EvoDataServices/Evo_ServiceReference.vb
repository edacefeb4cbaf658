' Declares four data contracts that a service client reads and writes with the
' DataContractSerializer: application details, a merchant profile, a base response and a base
' transaction. Each class stores every property in a private backing field, exposes it as a data
' member, and keeps unrecognised incoming XML in ExtensionData so that XML is written back
' unchanged on the next send. Every data-member setter first compares the new value with the
' stored one. Only when they differ does it assign the value and call RaisePropertyChanged, which
' fires PropertyChanged to any listener. Response and Transaction list subtypes through KnownType,
' so a message may carry those derived shapes wherever the base type is declared, and the classes
' share no state beyond member types such as Addendum, which both of those hold.
Imports System
Imports System.Runtime.Serialization


Namespace EvoDataServices
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ApplicationData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Partial Public Class ApplicationData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements read from a message that match no data member of this class. The
        ''' serializer fills it on read and replays it on write, so elements from a newer contract
        ''' survive a read-modify-write cycle. NonSerialized keeps it out of the formatter-based
        ''' serialization that the Serializable attribute enables.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept an older stream that lacks
        ''' this field rather than throw, and every backing field below carries the same marking. If
        ''' it is never set, this flag stays False, and False is still written because the data
        ''' member does not suppress default values.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationAttendedField As Boolean
        
        ''' <summary>
        ''' Compared in its setter through Equals on the stored value rather than by reference, the
        ''' same as HardwareType, PINCapability, ReadCapability and EncryptionType.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationLocationField As ApplicationLocation
        
        ''' <summary>
        ''' String members such as this one start as Nothing. Until they are assigned, they are
        ''' written as nil elements, since the data member keeps default values in the output.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DeveloperIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HardwareTypeField As HardwareType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PINCapabilityField As PINCapability
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PTLSSocketIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReadCapabilityField As ReadCapability
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SerialNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoftwareVersionField As String
        
        ''' <summary>
        ''' Stays at Date.MinValue until set. The setter's Equals compares only the tick count, so
        ''' assigning the same instant with a different DateTimeKind stores nothing and raises no
        ''' event.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoftwareVersionDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VendorIdField As String
        
        ''' <summary>
        ''' EncryptionType, DeviceSerialNumber and EMVTerminalData are the only members of this
        ''' class with an explicit Order, so on the wire they follow the twelve unordered members.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EncryptionTypeField As EncryptionType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DeviceSerialNumberField As String
        
        ''' <summary>
        ''' Held by reference, so the setter notifies only when a different instance is assigned.
        ''' Changes made inside the EMVTerminalData object already held raise nothing on this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EMVTerminalDataField As EMVTerminalData
        
        '''<summary>
        '''Gets or sets the extension data.
        '''</summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' When writing, the serializer reads this property to append the stored unknown
                ' elements; when reading, it sets this property to hand over newly found ones. No
                ' PropertyChanged is raised here because this is not a data member.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Order given, this member and the other eleven unordered ones are written first,
        ''' sorted by name: ApplicationAttended, ApplicationLocation, ApplicationName, DeveloperId,
        ''' HardwareType, PINCapability, PTLSSocketId, ReadCapability, SerialNumber,
        ''' SoftwareVersion, SoftwareVersionDate, VendorId, followed by Order 12, 13 and 14.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationAttended() As Boolean
            Get
                Return Me.ApplicationAttendedField
            End Get
            Set
                ' Equals on a Boolean compares values, so assigning True to a flag that is already
                ' True stores nothing and fires no event. Only a real flip stores and notifies.
                If (Me.ApplicationAttendedField.Equals(value) <> true) Then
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
            Set
                ' Equals is called on the current field value, so the test is by value.
                ' Reassigning the value already held raises no event, while any different value is
                ' stored and announced.
                If (Me.ApplicationLocationField.Equals(value) <> true) Then
                    Me.ApplicationLocationField = value
                    Me.RaisePropertyChanged("ApplicationLocation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationName() As String
            Get
                Return Me.ApplicationNameField
            End Get
            Set
                ' Strings are compared by reference, not by text. A new String instance holding
                ' the same characters as the stored one still counts as a change and raises the
                ' event, while setting Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.ApplicationNameField, value) <> true) Then
                    Me.ApplicationNameField = value
                    Me.RaisePropertyChanged("ApplicationName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DeveloperId() As String
            Get
                Return Me.DeveloperIdField
            End Get
            Set
                ' The setter neither trims nor validates. Whatever string reference is assigned is
                ' stored and serialized exactly as given.
                If (Object.ReferenceEquals(Me.DeveloperIdField, value) <> true) Then
                    Me.DeveloperIdField = value
                    Me.RaisePropertyChanged("DeveloperId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HardwareType() As HardwareType
            Get
                Return Me.HardwareTypeField
            End Get
            Set
                ' Value comparison, as with ApplicationLocation. Assigning the current
                ' HardwareType again leaves the field untouched and notifies nobody.
                If (Me.HardwareTypeField.Equals(value) <> true) Then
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
            Set
                If (Me.PINCapabilityField.Equals(value) <> true) Then
                    Me.PINCapabilityField = value
                    Me.RaisePropertyChanged("PINCapability")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PTLSSocketId() As String
            Get
                Return Me.PTLSSocketIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PTLSSocketIdField, value) <> true) Then
                    Me.PTLSSocketIdField = value
                    Me.RaisePropertyChanged("PTLSSocketId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReadCapability() As ReadCapability
            Get
                Return Me.ReadCapabilityField
            End Get
            Set
                If (Me.ReadCapabilityField.Equals(value) <> true) Then
                    Me.ReadCapabilityField = value
                    Me.RaisePropertyChanged("ReadCapability")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SerialNumber() As String
            Get
                Return Me.SerialNumberField
            End Get
            Set
                ' SerialNumber and DeviceSerialNumber are separate fields with separate elements.
                ' Setting one never updates or notifies for the other.
                If (Object.ReferenceEquals(Me.SerialNumberField, value) <> true) Then
                    Me.SerialNumberField = value
                    Me.RaisePropertyChanged("SerialNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SoftwareVersion() As String
            Get
                Return Me.SoftwareVersionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SoftwareVersionField, value) <> true) Then
                    Me.SoftwareVersionField = value
                    Me.RaisePropertyChanged("SoftwareVersion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SoftwareVersionDate() As Date
            Get
                Return Me.SoftwareVersionDateField
            End Get
            Set
                ' Because Date.Equals ignores Kind, a local time and a UTC time with equal ticks
                ' count as the same value here, even though they serialize differently.
                If (Me.SoftwareVersionDateField.Equals(value) <> true) Then
                    Me.SoftwareVersionDateField = value
                    Me.RaisePropertyChanged("SoftwareVersionDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VendorId() As String
            Get
                Return Me.VendorIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VendorIdField, value) <> true) Then
                    Me.VendorIdField = value
                    Me.RaisePropertyChanged("VendorId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12 places this after all twelve unordered members. Members that share an Order
        ''' value are sorted by name among themselves, so the numbers fix only the relative
        ''' sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public Property EncryptionType() As EncryptionType
            Get
                Return Me.EncryptionTypeField
            End Get
            Set
                If (Me.EncryptionTypeField.Equals(value) <> true) Then
                    Me.EncryptionTypeField = value
                    Me.RaisePropertyChanged("EncryptionType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13 keeps this element between EncryptionType and EMVTerminalData in every message
        ''' this class writes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public Property EMVTerminalData() As EMVTerminalData
            Get
                Return Me.EMVTerminalDataField
            End Get
            Set
                ' Reference identity test: assigning a distinct EMVTerminalData with identical
                ' contents still notifies, and reassigning the same instance does not.
                If (Object.ReferenceEquals(Me.EMVTerminalDataField, value) <> true) Then
                    Me.EMVTerminalDataField = value
                    Me.RaisePropertyChanged("EMVTerminalData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised synchronously on the thread that runs the setter, once per effective change. The
        ''' argument carries the property name as a literal string, so renaming a property without
        ''' updating its string leaves listeners waiting for a name that never fires.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so the setters need no null check.
        ''' Because it is Protected, it can also be called from types that derive from this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<summary>
    '''Merchant Profile
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MerchantProfileMerchantData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Partial Public Class MerchantProfileMerchantData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The same round-trip bag as in ApplicationData, but holding only the unknown elements
        ''' found inside a merchant profile element.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerServiceInternetField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerServicePhoneField As String
        
        ''' <summary>
        ''' Compared in its setter with Equals on the stored value, so reassigning the same language
        ''' code raises no event.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LanguageField As TypeISOLanguageCodeA3
        
        ''' <summary>
        ''' Compared by identity in its setter. Editing the fields of the AddressInfo already
        ''' assigned produces no notification from this class.
        ''' </summary>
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
        
        ''' <summary>
        ''' The three nested blocks from here on are independent references, and any of them may be
        ''' Nothing. A block that is Nothing is still written, as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BankcardMerchantDataField As BankcardMerchantData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ElectronicCheckingMerchantDataField As ElectronicCheckingMerchantData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StoredValueMerchantDataField As StoredValueMerchantData
        
        '''<summary>
        '''Gets or sets the extension data.
        '''</summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The unordered members CustomerServiceInternet, CustomerServicePhone and Language are
        ''' written first, in that name order. Address follows with Order 3, and the sequence
        ''' continues without gaps up to StoredValueMerchantData at Order 10.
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
                If (Me.LanguageField.Equals(value) <> true) Then
                    Me.LanguageField = value
                    Me.RaisePropertyChanged("Language")
                End If
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' A new member given Order 4 would be sorted by name against MerchantId rather than
        ''' pushing it later, because members that share an order value are ordered alphabetically.
        ''' </summary>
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
        ''' Replacing this reference with another instance notifies even if both hold equal data.
        ''' Setting it to Nothing when it is already Nothing does not notify.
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
        
        ''' <summary>
        ''' Independent of the bankcard and stored-value blocks. Setting this one leaves the others
        ''' as they were.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 10 makes this the last element of the merchant profile. Anything the service
        ''' appends after it in a newer contract lands in ExtensionData on read.
        ''' </summary>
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
        
        ''' <summary>
        ''' Fires once per effective change on any of the eleven data members of this class, never
        ''' for ExtensionData.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same mechanism as in ApplicationData: one event instance per call, with the name passed
        ''' as given.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Response", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransactionResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransactionResponsePro)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardCaptureResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardCaptureResponsePro)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(ElectronicCheckingTransactionResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(ElectronicCheckingCaptureResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueTransactionResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueCaptureResponse))>  _
    Partial Public Class Response
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because of the KnownType list on this class, the serializer accepts or emits the eight
        ''' listed response subtypes wherever a Response is declared. A message naming an unlisted
        ''' subtype fails to deserialize.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Compared with Equals in its setter, so only a different Status value is stored and
        ''' announced.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As Status
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OriginatorTransactionIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceTransactionIdField As String
        
        ''' <summary>
        ''' Held as a separate object rather than a Date and set by reference, so assigning a new
        ''' instance with equal contents still notifies.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceTransactionDateTimeField As ServiceTransactionDateTime
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddendumField As Addendum
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaptureStateField As CaptureState
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionStateField As TransactionState
        
        ''' <summary>
        ''' Defaults to False until the service or caller sets it. Since defaults are not
        ''' suppressed, an unset flag is still sent as false.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsAcknowledgedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReferenceField As String
        
        '''<summary>
        '''Gets or sets the extension data.
        '''</summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status, StatusCode, StatusMessage and TransactionId have no Order, so they are written
        ''' first in that name order. OriginatorTransactionId starts the ordered run at 4, and
        ''' Reference ends it at 11.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Status() As Status
            Get
                Return Me.StatusField
            End Get
            Set
                If (Me.StatusField.Equals(value) <> true) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatusCode() As String
            Get
                Return Me.StatusCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StatusCodeField, value) <> true) Then
                    Me.StatusCodeField = value
                    Me.RaisePropertyChanged("StatusCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatusMessage() As String
            Get
                Return Me.StatusMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StatusMessageField, value) <> true) Then
                    Me.StatusMessageField = value
                    Me.RaisePropertyChanged("StatusMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionId() As String
            Get
                Return Me.TransactionIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TransactionIdField, value) <> true) Then
                    Me.TransactionIdField = value
                    Me.RaisePropertyChanged("TransactionId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer reads elements in declared order. If an incoming message puts this
        ''' element before TransactionId, it is not matched to this property; it goes to
        ''' ExtensionData instead, and the property keeps its default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property OriginatorTransactionId() As String
            Get
                Return Me.OriginatorTransactionIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OriginatorTransactionIdField, value) <> true) Then
                    Me.OriginatorTransactionIdField = value
                    Me.RaisePropertyChanged("OriginatorTransactionId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property ServiceTransactionId() As String
            Get
                Return Me.ServiceTransactionIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceTransactionIdField, value) <> true) Then
                    Me.ServiceTransactionIdField = value
                    Me.RaisePropertyChanged("ServiceTransactionId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property ServiceTransactionDateTime() As ServiceTransactionDateTime
            Get
                Return Me.ServiceTransactionDateTimeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceTransactionDateTimeField, value) <> true) Then
                    Me.ServiceTransactionDateTimeField = value
                    Me.RaisePropertyChanged("ServiceTransactionDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property Addendum() As Addendum
            Get
                Return Me.AddendumField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AddendumField, value) <> true) Then
                    Me.AddendumField = value
                    Me.RaisePropertyChanged("Addendum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property CaptureState() As CaptureState
            Get
                Return Me.CaptureStateField
            End Get
            Set
                ' Value comparison through Equals: setting the current CaptureState again raises
                ' nothing.
                If (Me.CaptureStateField.Equals(value) <> true) Then
                    Me.CaptureStateField = value
                    Me.RaisePropertyChanged("CaptureState")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property TransactionState() As TransactionState
            Get
                Return Me.TransactionStateField
            End Get
            Set
                ' This class ties CaptureState and TransactionState by no rule, and either can be
                ' set first or alone.
                If (Me.TransactionStateField.Equals(value) <> true) Then
                    Me.TransactionStateField = value
                    Me.RaisePropertyChanged("TransactionState")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property IsAcknowledged() As Boolean
            Get
                Return Me.IsAcknowledgedField
            End Get
            Set
                ' Only a real change between True and False stores the value and notifies.
                If (Me.IsAcknowledgedField.Equals(value) <> true) Then
                    Me.IsAcknowledgedField = value
                    Me.RaisePropertyChanged("IsAcknowledged")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Property Reference() As String
            Get
                Return Me.ReferenceField
            End Get
            Set
                ' Reference comparison, as with the other strings: a new instance with the same
                ' text still counts as a change.
                If (Object.ReferenceEquals(Me.ReferenceField, value) <> true) Then
                    Me.ReferenceField = value
                    Me.RaisePropertyChanged("Reference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners receive the plain property name, so one handler can tell apart the twelve data
        ''' members of this class by that string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' No handler attached means RaiseEvent returns at once, and the setter simply completes
        ''' after storing the value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Transaction", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransaction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransactionPro)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(ElectronicCheckingTransaction)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueTransaction))>  _
    Partial Public Class Transaction
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The KnownType list on this class lets a message carry the four listed transaction
        ''' subtypes where a Transaction is declared. Unknown elements inside the base element are
        ''' kept here for the next write.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Held by reference and compared by identity. Editing the TransactionCustomerData already
        ''' assigned raises no event on this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerDataField As TransactionCustomerData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportingDataField As TransactionReportingData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddendumField As Addendum
        
        '''<summary>
        '''Gets or sets the extension data.
        '''</summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustomerData and ReportingData are unordered and written first by name, and Addendum
        ''' follows with Order 2, giving the sequence CustomerData, ReportingData, Addendum.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerData() As TransactionCustomerData
            Get
                Return Me.CustomerDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CustomerDataField, value) <> true) Then
                    Me.CustomerDataField = value
                    Me.RaisePropertyChanged("CustomerData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportingData() As TransactionReportingData
            Get
                Return Me.ReportingDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportingDataField, value) <> true) Then
                    Me.ReportingDataField = value
                    Me.RaisePropertyChanged("ReportingData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 puts Addendum after both unordered members. A message that sends it earlier
        ''' loses it to ExtensionData on read.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property Addendum() As Addendum
            Get
                Return Me.AddendumField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AddendumField, value) <> true) Then
                    Me.AddendumField = value
                    Me.RaisePropertyChanged("Addendum")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only by the three data-member setters of this class, and only when the assigned
        ''' reference differs from the stored one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The same pattern as the other classes: the event is created per call and raised on the
        ''' caller's thread.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
