' Defines the data contracts for an international postal address, a person's identifying details,
' a driver's license, a bankcard terminal's application configuration and the bankcard tender of a
' transaction, all exchanged as XML with the remote transaction service. Each class keeps every
' value in a private backing field, and each property setter writes the field and raises
' PropertyChanged only when the incoming value differs from the stored one. The first four classes
' own their PropertyChanged event and ExtensionData store. BankcardTenderData declares neither and
' calls a RaisePropertyChanged it inherits from TransactionTenderData. Objects link by reference:
' PersonalInfo holds a DriversLicense, and BankcardApplicationConfigurationData and
' BankcardTenderData hold further contract objects.
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace EvoDataServices

    ''' <summary>
    ''' The Name and Namespace in DataContractAttribute fix the XML element name and namespace on
    ''' the wire, so renaming the VB class leaves serialized messages unchanged, while changing
    ''' either string breaks matching with the service. SerializableAttribute also lets the class go
    ''' through classic runtime serialization, where the field-level attributes below apply.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InternationalAddressInfo", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Class InternationalAddressInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized keeps unknown-member data out of classic runtime serialization. The
        ''' data-contract serializer fills and reads it only through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets classic deserialization accept a stream that lacks this field,
        ''' leaving it Nothing instead of failing. Every backing field in these classes carries it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HouseNumberField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Street1Field As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Street2Field As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private POBoxNumberField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CityField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StateProvinceField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PostalCodeField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryCodeField As TypeISOCountryCodeA31

        ''' <summary>
        ''' When the data-contract serializer reads XML elements this contract does not declare, it
        ''' stores them here and writes them back out on reserialization, so a round trip keeps
        ''' them. Assigning this property raises no PropertyChanged.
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
        Public Property HouseNumber() As String
            Get
                Return Me.HouseNumberField
            End Get
            Set
                ' ReferenceEquals tests identity, not text. Assigning the same instance, or
                ' Nothing while the field is already Nothing, raises nothing. Assigning a
                ' separately built string with equal text, such as "12" read twice from input,
                ' still counts as a change and raises the event. The field is assigned before the
                ' event, so handlers read the new value.
                If (Object.ReferenceEquals(Me.HouseNumberField, value) <> true) Then
                    Me.HouseNumberField = value
                    Me.RaisePropertyChanged("HouseNumber")
                End If
            End Set
        End Property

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
        ''' Members without an Order are written first, alphabetically: HouseNumber, Street1,
        ''' Street2. After them come the ordered ones by number: POBoxNumber (3), City (4),
        ''' StateProvince (5), PostalCode (6), CountryCode (7). Giving a new member an Order below 3
        ''' would move it ahead of POBoxNumber in the XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property POBoxNumber() As String
            Get
                Return Me.POBoxNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.POBoxNumberField, value) <> true) Then
                    Me.POBoxNumberField = value
                    Me.RaisePropertyChanged("POBoxNumber")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property StateProvince() As String
            Get
                Return Me.StateProvinceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StateProvinceField, value) <> true) Then
                    Me.StateProvinceField = value
                    Me.RaisePropertyChanged("StateProvince")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property PostalCode() As String
            Get
                Return Me.PostalCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PostalCodeField, value) <> true) Then
                    Me.PostalCodeField = value
                    Me.RaisePropertyChanged("PostalCode")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property CountryCode() As TypeISOCountryCodeA31
            Get
                Return Me.CountryCodeField
            End Get
            Set
                ' Unlike the string properties, this one is compared with Equals, so assigning a
                ' value equal to the current one raises no PropertyChanged even when it comes from
                ' a different source.
                If (Me.CountryCodeField.Equals(value) <> true) Then
                    Me.CountryCodeField = value
                    Me.RaisePropertyChanged("CountryCode")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Listeners are notified with the bare property name. No notification is sent when
        ''' ExtensionData is set or when a referenced object changes internally.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' VB's RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ''' The method is Protected, so derived classes can raise notifications for their own
        ''' members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Every member lacks an Order, so all nine are written in alphabetical order, Company through
    ''' TaxId, which matches their declaration order here. A new unordered member is placed by name,
    ''' not by position in this file.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PersonalInfo", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Class PersonalInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompanyField As String

        ''' <summary>
        ''' A Date cannot be Nothing. An unset birth date stays at Date.MinValue and is still
        ''' written, because DataMemberAttribute's EmitDefaultValue defaults to True.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateOfBirthField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DriversLicenseField As DriversLicense

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeeIdNumberField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GenderField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GovernmentIdNumberField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MilitaryIdNumberField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SocialSecurityNumberField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TaxIdField As String

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Company() As String
            Get
                Return Me.CompanyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CompanyField, value) <> true) Then
                    Me.CompanyField = value
                    Me.RaisePropertyChanged("Company")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateOfBirth() As Date
            Get
                Return Me.DateOfBirthField
            End Get
            Set
                ' DateTime.Equals compares ticks only, so assigning the same instant with a
                ' different Kind, for example Local versus Utc with equal ticks, leaves the stored
                ' value and its Kind unchanged and raises nothing.
                If (Me.DateOfBirthField.Equals(value) <> true) Then
                    Me.DateOfBirthField = value
                    Me.RaisePropertyChanged("DateOfBirth")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DriversLicense() As DriversLicense
            Get
                Return Me.DriversLicenseField
            End Get
            Set
                ' Only replacing the license object raises "DriversLicense" here. Setting Number
                ' or Track1 on the held license raises PropertyChanged on that DriversLicense
                ' instance, not on this PersonalInfo, so listeners that need inner changes must
                ' subscribe to the license too.
                If (Object.ReferenceEquals(Me.DriversLicenseField, value) <> true) Then
                    Me.DriversLicenseField = value
                    Me.RaisePropertyChanged("DriversLicense")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EmployeeIdNumber() As String
            Get
                Return Me.EmployeeIdNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmployeeIdNumberField, value) <> true) Then
                    Me.EmployeeIdNumberField = value
                    Me.RaisePropertyChanged("EmployeeIdNumber")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Gender() As String
            Get
                Return Me.GenderField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GenderField, value) <> true) Then
                    Me.GenderField = value
                    Me.RaisePropertyChanged("Gender")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GovernmentIdNumber() As String
            Get
                Return Me.GovernmentIdNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GovernmentIdNumberField, value) <> true) Then
                    Me.GovernmentIdNumberField = value
                    Me.RaisePropertyChanged("GovernmentIdNumber")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MilitaryIdNumber() As String
            Get
                Return Me.MilitaryIdNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MilitaryIdNumberField, value) <> true) Then
                    Me.MilitaryIdNumberField = value
                    Me.RaisePropertyChanged("MilitaryIdNumber")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SocialSecurityNumber() As String
            Get
                Return Me.SocialSecurityNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SocialSecurityNumberField, value) <> true) Then
                    Me.SocialSecurityNumberField = value
                    Me.RaisePropertyChanged("SocialSecurityNumber")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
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

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This class shares the Transactions namespace with InternationalAddressInfo and PersonalInfo
    ''' and is written alphabetically: Number, State, Track1, Track2. Number and the track strings
    ''' use reference comparison in their setters, while State is compared with Equals.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DriversLicense", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Class DriversLicense
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StateField As TypeStateProvince1

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Track1Field As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Track2Field As String

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Number() As String
            Get
                Return Me.NumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NumberField, value) <> true) Then
                    Me.NumberField = value
                    Me.RaisePropertyChanged("Number")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property State() As TypeStateProvince1
            Get
                Return Me.StateField
            End Get
            Set
                ' If TypeStateProvince1 is a reference type, a field still at Nothing would make
                ' this Equals call throw. The check is safe only while the field holds a value.
                If (Me.StateField.Equals(value) <> true) Then
                    Me.StateField = value
                    Me.RaisePropertyChanged("State")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Track1() As String
            Get
                Return Me.Track1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Track1Field, value) <> true) Then
                    Me.Track1Field = value
                    Me.RaisePropertyChanged("Track1")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Track2() As String
            Get
                Return Me.Track2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Track2Field, value) <> true) Then
                    Me.Track2Field = value
                    Me.RaisePropertyChanged("Track2")
                End If
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This contract and BankcardTenderData use the Transactions/Bankcard namespace, not the
    ''' Transactions namespace of the three classes above. Moving a class between them changes the
    ''' XML it reads and writes.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardApplicationConfigurationData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Class BankcardApplicationConfigurationData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' A Boolean starts as False, so a fresh object reports the application as unattended until
        ''' this property is set to True.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationAttendedField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationLocationField As ApplicationLocation1

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HardwareTypeField As HardwareType1

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PINCapabilityField As PINCapability1

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReadCapabilityField As ReadCapability1

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EMVTerminalDataField As EMVTerminalData1

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationAttended() As Boolean
            Get
                Return Me.ApplicationAttendedField
            End Get
            Set
                ' Because the field starts False, assigning False to a new object raises no
                ' PropertyChanged. Only a real flip, for example False to True, notifies
                ' listeners.
                If (Me.ApplicationAttendedField.Equals(value) <> true) Then
                    Me.ApplicationAttendedField = value
                    Me.RaisePropertyChanged("ApplicationAttended")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationLocation() As ApplicationLocation1
            Get
                Return Me.ApplicationLocationField
            End Get
            Set
                If (Me.ApplicationLocationField.Equals(value) <> true) Then
                    Me.ApplicationLocationField = value
                    Me.RaisePropertyChanged("ApplicationLocation")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HardwareType() As HardwareType1
            Get
                Return Me.HardwareTypeField
            End Get
            Set
                If (Me.HardwareTypeField.Equals(value) <> true) Then
                    Me.HardwareTypeField = value
                    Me.RaisePropertyChanged("HardwareType")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PINCapability() As PINCapability1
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
        Public Property ReadCapability() As ReadCapability1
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

        ''' <summary>
        ''' The five unordered members are written alphabetically first (ApplicationAttended,
        ''' ApplicationLocation, HardwareType, PINCapability, ReadCapability), then EMVTerminalData,
        ''' whose Order of 5 places it last.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property EMVTerminalData() As EMVTerminalData1
            Get
                Return Me.EMVTerminalDataField
            End Get
            Set
                ' Unlike the five members above, which are compared with Equals, this object is
                ' compared by reference, so only a different instance or a switch to or from
                ' Nothing counts as a change.
                If (Object.ReferenceEquals(Me.EMVTerminalDataField, value) <> true) Then
                    Me.EMVTerminalDataField = value
                    Me.RaisePropertyChanged("EMVTerminalData")
                End If
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' KnownTypeAttribute lets the serializer write and read a BankcardTenderDataPro wherever a
    ''' BankcardTenderData is declared. Without it, passing the derived type through this contract
    ''' fails at serialization. Members inherited from TransactionTenderData are written before the
    ''' ones declared here.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTenderData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTenderDataPro))>  _
    Public Class BankcardTenderData
        Inherits TransactionTenderData

        ''' <summary>
        ''' No ExtensionData or PropertyChanged is declared in this class. Unknown-element storage
        ''' and change events come from the TransactionTenderData chain, so listeners attach to the
        ''' event declared there.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardDataField As CardData

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardSecurityDataField As CardSecurityData

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EcommerceSecurityDataField As EcommerceSecurityData

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardholderIdentificationField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardholderIdTypeField As TypeCardholderId

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardData() As CardData
            Get
                Return Me.CardDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardDataField, value) <> true) Then
                    Me.CardDataField = value
                    ' RaisePropertyChanged is not declared in this class. The call compiles only
                    ' because TransactionTenderData or one of its ancestors provides an accessible
                    ' method of that name, so removing it there breaks every setter here.
                    Me.RaisePropertyChanged("CardData")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardSecurityData() As CardSecurityData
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
        Public Property EcommerceSecurityData() As EcommerceSecurityData
            Get
                Return Me.EcommerceSecurityDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EcommerceSecurityDataField, value) <> true) Then
                    Me.EcommerceSecurityDataField = value
                    Me.RaisePropertyChanged("EcommerceSecurityData")
                End If
            End Set
        End Property

        ''' <summary>
        ''' After the inherited members, the unordered ones come alphabetically (CardData,
        ''' CardSecurityData, EcommerceSecurityData), then CardholderIdentification (3) and
        ''' CardholderIdType (4). Their Order values keep both after the security data despite
        ''' sorting earlier by name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property CardholderIdentification() As String
            Get
                Return Me.CardholderIdentificationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardholderIdentificationField, value) <> true) Then
                    Me.CardholderIdentificationField = value
                    Me.RaisePropertyChanged("CardholderIdentification")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property CardholderIdType() As TypeCardholderId
            Get
                Return Me.CardholderIdTypeField
            End Get
            Set
                ' The type is compared with Equals while the identification string beside it uses
                ' reference comparison. Setting both to values equal to their current ones can
                ' therefore raise "CardholderIdentification" but not "CardholderIdType".
                If (Me.CardholderIdTypeField.Equals(value) <> true) Then
                    Me.CardholderIdTypeField = value
                    Me.RaisePropertyChanged("CardholderIdType")
                End If
            End Set
        End Property
    End Class

End Namespace
