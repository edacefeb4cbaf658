' Defines the data contracts for the address, personal, licence, free-form and payment tender
' records carried in transaction messages, plus the electronic-checking variants of tender and
' transaction data. Each class keeps its values in private backing fields and exposes them as
' DataMember properties, so DataContractSerializer reads and writes through the properties, while
' the OptionalField marks on the fields keep [Serializable]-style formatters version tolerant.
' Every data-member setter stores a value and raises PropertyChanged only when the value differs
' from the current one, so a bound view refreshes once per real change. Classes implementing
' IExtensibleDataObject keep unrecognised XML in ExtensionData, so a read-modify-write cycle sends
' it back unchanged. TransactionTenderData lists its derived tender types as known types, so a
' member declared as the base type can carry any of them.
Namespace EvoTransactionProc
    
    ''' <summary>
    ''' The contract Name and Namespace given here, not the VB class name, set the XML type and
    ''' element names on the wire. Renaming the class leaves the wire format unchanged, but changing
    ''' these attribute values changes it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InternationalAddressInfo", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute()>  _
    Public Class InternationalAddressInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Marked NonSerialized so [Serializable]-style formatters skip it. The data contract
        ''' serializer fills it through the ExtensionData property instead, with any elements it did
        ''' not recognise during deserialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter that honours it read an older stream that lacks this
        ''' field, leaving the field Nothing instead of failing.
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
        Private CountryCodeField As TypeISOCountryCodeA3
        
        ''' <summary>
        ''' Browsable(False) hides this from property grids. Unlike the data members, the setter
        ''' assigns directly with no change test and raises no PropertyChanged.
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
        ''' Members without an Order serialize first, sorted alphabetically, and then the ordered
        ''' members follow by ascending Order. This contract therefore goes out as HouseNumber,
        ''' Street1, Street2, POBoxNumber, City, StateProvince, PostalCode, CountryCode. A new
        ''' member added without Order would land ahead of POBoxNumber.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HouseNumber() As String
            Get
                Return Me.HouseNumberField
            End Get
            Set
                ' Strings are compared by reference, not by text. Assigning a different string
                ' instance with the same characters still stores it and raises PropertyChanged,
                ' while reassigning the same instance, or Nothing when the field is already
                ' Nothing, does nothing.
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
        ''' Only the relative Order values matter: 3 through 7 place these five members after the
        ''' three unordered ones, in that sequence, regardless of the gap below 3.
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
        
        ''' <summary>
        ''' The change test here calls Equals rather than ReferenceEquals, so assigning a value
        ''' equal to the current one raises no notification.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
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
        
        ''' <summary>
        ''' Each setter raises this after the backing field already holds the new value, so a
        ''' handler that reads the property sees the updated value.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters can call this
        ''' unconditionally. The sender passed is always this instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' All nine data members are unordered, so they serialize alphabetically: Company, DateOfBirth,
    ''' DriversLicense, EmployeeIdNumber, Gender, GovernmentIdNumber, MilitaryIdNumber,
    ''' SocialSecurityNumber, TaxId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PersonalInfo", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute()>  _
    Public Class PersonalInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Receives unknown elements on deserialization and is written back out on serialization,
        ''' so fields this contract does not declare survive a round trip through this object.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompanyField As String
        
        ''' <summary>
        ''' Date is a value type, so an unset DateOfBirth holds Date's default value rather than
        ''' Nothing. Because the member emits default values, that default is still written out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateOfBirthField As Date
        
        ''' <summary>
        ''' Holds a nested DriversLicense contract, which is serialized inline as a child element of
        ''' this record.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same pass-through as the other ExtensionData properties: a direct assignment with no
        ''' change test and no notification.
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
        
        ''' <summary>
        ''' Unlike the string members, this value-type member can never be Nothing, so the receiver
        ''' always gets a DateOfBirth element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateOfBirth() As Date
            Get
                Return Me.DateOfBirthField
            End Get
            Set
                ' Date.Equals compares tick counts only. Two values at the same instant but with a
                ' different Kind count as equal, so no notification is raised and the stored Kind
                ' stays as it was.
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
                ' Compared by reference, so editing the properties of the DriversLicense object
                ' already held here raises nothing on this record. Only that object's own
                ' PropertyChanged reports such edits.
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
        
        ''' <summary>
        ''' Listeners are notified per property name. A single notification never covers more than
        ''' the one member that changed.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The four members are unordered and serialize alphabetically: Number, State, Track1, Track2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DriversLicense", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute()>  _
    Public Class DriversLicense
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Preserves unrecognised elements of a licence record across a deserialize-then-serialize
        ''' cycle.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumberField As String
        
        ''' <summary>
        ''' Typed as TypeStateProvince rather than String, so its setter uses an Equals test instead
        ''' of reference comparison.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StateField As TypeStateProvince
        
        ''' <summary>
        ''' Track1 and Track2 are independent strings with no check between them or against Number.
        ''' Any combination, including all Nothing, is accepted and serialized.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Track1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Track2Field As String
        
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
        Public Property State() As TypeStateProvince
            Get
                Return Me.StateField
            End Get
            Set
                ' Equals on the current field value decides whether to notify, so assigning a
                ' value equal to the current State raises nothing.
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
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one unordered member, Any, as an array of strings. It shares the same extension-data
    ''' and notification pattern as the other root contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Unmanaged", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute()>  _
    Public Class Unmanaged
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The array is stored as given, with no copy, so the caller and this object share the same
        ''' array instance.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnyField() As String
        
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
        ''' A Nothing array and an empty array are different values here. The setter treats them as
        ''' different references and raises a notification when switching between them.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Any() As String()
            Get
                Return Me.AnyField
            End Get
            Set
                ' The reference comparison means replacing an element inside the current array
                ' raises no notification. Only assigning a different array instance, or Nothing,
                ' does.
                If (Object.ReferenceEquals(Me.AnyField, value) <> true) Then
                    Me.AnyField = value
                    Me.RaisePropertyChanged("Any")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Inherits the tender members, ExtensionData and notification plumbing from
    ''' TransactionTenderData. Its contract namespace differs from the base, so CheckData is
    ''' qualified by the electronic-checking namespace while inherited members keep the base
    ''' namespace. Base members serialize before CheckData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicCheckingTenderData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking"),  _
     System.SerializableAttribute()>  _
    Public Class ElectronicCheckingTenderData
        Inherits TransactionTenderData
        
        ''' <summary>
        ''' The only member this subclass adds. It holds a nested CheckData contract that is
        ''' serialized inline.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CheckDataField As CheckData
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CheckData() As CheckData
            Get
                Return Me.CheckDataField
            End Get
            Set
                ' RaisePropertyChanged here is the protected method inherited from
                ' TransactionTenderData, so CheckData changes reach the same PropertyChanged event
                ' as the base members.
                If (Object.ReferenceEquals(Me.CheckDataField, value) <> true) Then
                    Me.CheckDataField = value
                    Me.RaisePropertyChanged("CheckData")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds seven unordered members after those of TransactionData. By ordinal sort they serialize
    ''' as EffectiveDate, IsRecurring, PayeeEmail, PayeeId, SECCode, ServiceType, TransactionType;
    ''' uppercase 'E' sorts before 'e', so SECCode comes ahead of ServiceType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicCheckingTransactionData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking"),  _
     System.SerializableAttribute()>  _
    Public Class ElectronicCheckingTransactionData
        Inherits TransactionData
        
        ''' <summary>
        ''' As a Date, an unset EffectiveDate serializes as Date's default value rather than being
        ''' left out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EffectiveDateField As Date
        
        ''' <summary>
        ''' Boolean defaults to False, so a message built without setting this still states that the
        ''' transaction is not recurring.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsRecurringField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PayeeEmailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PayeeIdField As String
        
        ''' <summary>
        ''' SECCode, ServiceType and TransactionType are typed by types of the same names. All three
        ''' setters use an Equals test on the current value rather than a reference test.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SECCodeField As SECCode
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceTypeField As ServiceType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionTypeField As TransactionType
        
        ''' <summary>
        ''' No range check is applied. Any Date, including the default, is stored and sent as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EffectiveDate() As Date
            Get
                Return Me.EffectiveDateField
            End Get
            Set
                ' Date.Equals compares ticks only, so a value differing only in Kind is treated as
                ' unchanged and not stored.
                If (Me.EffectiveDateField.Equals(value) <> true) Then
                    Me.EffectiveDateField = value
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
                ' Setting IsRecurring to its current value is a no-op. Toggling it raises exactly
                ' one notification.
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
                ' PayeeEmail and PayeeId accept any string, including Nothing and empty. No format
                ' is checked before the value is stored or serialized.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SECCode() As SECCode
            Get
                Return Me.SECCodeField
            End Get
            Set
                ' The change test delegates to Equals on the stored value, so repeating the
                ' current SECCode neither stores nor notifies.
                If (Me.SECCodeField.Equals(value) <> true) Then
                    Me.SECCodeField = value
                    Me.RaisePropertyChanged("SECCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceType() As ServiceType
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
        Public Property TransactionType() As TransactionType
            Get
                Return Me.TransactionTypeField
            End Get
            Set
                ' TransactionType follows the same Equals-based test, so each distinct assignment
                ' produces exactly one PropertyChanged("TransactionType").
                If (Me.TransactionTypeField.Equals(value) <> true) Then
                    Me.TransactionTypeField = value
                    Me.RaisePropertyChanged("TransactionType")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' KnownType lists the six derived tender types the serializer may meet where
    ''' TransactionTenderData is declared. The matching type tag in the XML selects the subclass on
    ''' deserialization. A new subclass must be listed here, or serializing or deserializing it in a
    ''' base-typed slot fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionTenderData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueTenderData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueBalanceTransferTenderData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueActivateTenderData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTenderData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTenderDataPro)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(ElectronicCheckingTenderData)),  _
     System.SerializableAttribute()>  _
    Public Class TransactionTenderData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Shared by all derived tender types, so extension data is preserved for the whole tender
        ''' object, including elements unknown to a subclass.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' PaymentAccountDataToken and SecurePaymentAccountData are unordered and serialize first,
        ''' alphabetically. They are followed by EncryptionKeyId, SwipeStatus and DeviceSerialNumber
        ''' at Orders 2 to 4, and any subclass members come after these five.
        ''' </summary>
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
        
        ''' <summary>
        ''' Inherited by every derived tender type, so subclasses need no ExtensionData of their
        ''' own.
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
        ''' Nothing ties the token to SecurePaymentAccountData. Both, either or neither may be set,
        ''' and each is serialized as given.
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
        ''' Order 2 places EncryptionKeyId right after the two unordered members and before
        ''' SwipeStatus (3) and DeviceSerialNumber (4).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property EncryptionKeyId() As String
            Get
                Return Me.EncryptionKeyIdField
            End Get
            Set
                ' Reference comparison as with the other strings: an equal but distinct string
                ' instance still counts as a change and notifies.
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
        
        ''' <summary>
        ''' Highest Order in the base contract, so it is the last base element before any subclass
        ''' members such as CheckData.
        ''' </summary>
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
        ''' A single event serves this class and its subclasses, so a listener attached to a tender
        ''' object hears changes to both base and derived members.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived tender types can raise notifications for their own members. Without
        ''' it, subclasses would need their own event to report changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
