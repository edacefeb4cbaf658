' Defines four data-contract classes that the DataContractSerializer reads and writes as XML:
' StoredValueService, Workflow, BankcardServiceAVSData and Operations. StoredValueService reaches
' an Operations instance through its Operations property, and Workflow carries an array of
' WorkflowService items. Each class keeps unknown XML elements in an ExtensionDataObject, so they
' survive a read-then-write round trip. Each setter stores the new value and raises
' PropertyChanged only when it differs from the current one. The DataMember Order values fix the
' order of elements on the wire.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace EVOServiceInfo
    
    ''' <summary>
    ''' These attributes do four things: mark the class as generated, make the debugger step over
    ''' its members, bind it to the StoredValueService contract name in the service-information
    ''' namespace, and allow the Serializable-based formatters. The class groups a service's
    ''' identifier and name with its Operations flags, its Tenders object and the SecureMSRAllowed
    ''' switch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueService", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class StoredValueService
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements that the contract does not define; they are captured on
        ''' deserialization and written back on serialization. NonSerialized keeps this field out of
        ''' the Serializable formatter path, so that path drops unknown elements, while
        ''' DataContractSerializer round trips keep them.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a Serializable formatter accept a stream where this field is absent
        ''' and leave it at its default instead of failing. The same attribute on every backing
        ''' field in this file has that purpose.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OperationsField As Operations
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TendersField As Tenders
        
        ''' <summary>
        ''' A Boolean backing field starts at False, so a missing element leaves SecureMSRAllowed
        ''' False after deserialization.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SecureMSRAllowedField As Boolean
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this property from default IntelliSense lists. Its setter
        ''' stores the value directly, with no change check and no notification, unlike the
        ''' data-member setters.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Order is given, so this member falls in the default group that the
        ''' DataContractSerializer writes first, sorted by name. The result is Operations,
        ''' ServiceId, ServiceName, Tenders, and only then SecureMSRAllowed at Order 4.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Operations() As Operations
            Get
                Return Me.OperationsField
            End Get
            Set
                ' This is a reference comparison. Assigning the same Operations instance again
                ' raises nothing, but a different instance with identical flag values still counts
                ' as a change and notifies listeners.
                If (Object.ReferenceEquals(Me.OperationsField, Value) <> True) Then
                    Me.OperationsField = Value
                    Me.RaisePropertyChanged("Operations")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceId() As String
            Get
                Return Me.ServiceIdField
            End Get
            Set
                ' For strings this compares identity, not text. Replacing "A" with a separately
                ' built string that also reads "A" raises a ServiceId change, while reassigning
                ' the very same instance does not.
                If (Object.ReferenceEquals(Me.ServiceIdField, Value) <> True) Then
                    Me.ServiceIdField = Value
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
                If (Object.ReferenceEquals(Me.ServiceNameField, Value) <> True) Then
                    Me.ServiceNameField = Value
                    Me.RaisePropertyChanged("ServiceName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tenders() As Tenders
            Get
                Return Me.TendersField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TendersField, Value) <> True) Then
                    Me.TendersField = Value
                    Me.RaisePropertyChanged("Tenders")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places SecureMSRAllowed after the four unordered members. Orders 1 to 3 are
        ''' unused, which is valid because only relative order matters.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property SecureMSRAllowed() As Boolean
            Get
                Return Me.SecureMSRAllowedField
            End Get
            Set
                ' The Boolean is compared by value. Setting True when the field is already True
                ' leaves both the field and the listeners untouched, so a handler fires once per
                ' real flip.
                If (Me.SecureMSRAllowedField.Equals(Value) <> True) Then
                    Me.SecureMSRAllowedField = Value
                    Me.RaisePropertyChanged("SecureMSRAllowed")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Every data-member setter raises this event with its own property name. With no
        ''' subscribers, RaiseEvent does nothing, so setters cost little when nobody listens.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected, so a derived class can signal changes to its own properties. The name
        ''' is passed on as given, without any check that it matches a real property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one workflow: its identifier, a name, the owning service identifier and its
    ''' WorkflowService entries. On the wire WorkflowId comes first because it has no Order,
    ''' followed by Name, ServiceId and WorkflowServices at Orders 1, 2 and 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Workflow", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class Workflow
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is the same round-trip store as in StoredValueService. Each instance keeps its own,
        ''' so unknown elements stay with the object they were read into.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WorkflowIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceIdField As String
        
        ''' <summary>
        ''' An array of WorkflowService items. It is Nothing when the element is missing on
        ''' deserialization, so callers should check it before looping.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WorkflowServicesField() As WorkflowService
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' WorkflowId has no Order, so it is written before every ordered member of this class,
        ''' even though its name sorts after the others.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property WorkflowId() As String
            Get
                Return Me.WorkflowIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.WorkflowIdField, Value) <> True) Then
                    Me.WorkflowIdField = Value
                    Me.RaisePropertyChanged("WorkflowId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Name, ServiceId and WorkflowServices carry Orders 1, 2 and 3, which keeps them in that
        ''' sequence whatever their names.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameField, Value) <> True) Then
                    Me.NameField = Value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property ServiceId() As String
            Get
                Return Me.ServiceIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceIdField, Value) <> True) Then
                    Me.ServiceIdField = Value
                    Me.RaisePropertyChanged("ServiceId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Changing which Order a member carries changes its element position, which affects any
        ''' reader that expects the current sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property WorkflowServices() As WorkflowService()
            Get
                Return Me.WorkflowServicesField
            End Get
            Set
                ' Only assigning a different array raises a WorkflowServices change. Replacing or
                ' editing elements inside the current array alters the data without any
                ' notification.
                If (Object.ReferenceEquals(Me.WorkflowServicesField, Value) <> True) Then
                    Me.WorkflowServicesField = Value
                    Me.RaisePropertyChanged("WorkflowServices")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one Boolean flag for each of seven address-related fields, from cardholder name to
    ''' phone. CardholderName and Street have no Order and are written first, sorted by name. City,
    ''' StateProvince, PostalCode, Country and Phone follow at Orders 2 through 6.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardServiceAVSData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class BankcardServiceAVSData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' All seven flags start at False, so a field missing from the incoming XML reads as False
        ''' rather than causing an error.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardholderNameField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StreetField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CityField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StateProvinceField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PostalCodeField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PhoneField As Boolean
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CardholderName and Street share the default order group. The serializer sorts that group
        ''' by name, so CardholderName comes before Street.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardholderName() As Boolean
            Get
                Return Me.CardholderNameField
            End Get
            Set
                ' Each setter in this class follows the same guard: comparing with Equals means
                ' only a real True or False flip stores the value and notifies listeners.
                If (Me.CardholderNameField.Equals(Value) <> True) Then
                    Me.CardholderNameField = Value
                    Me.RaisePropertyChanged("CardholderName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Street() As Boolean
            Get
                Return Me.StreetField
            End Get
            Set
                If (Me.StreetField.Equals(Value) <> True) Then
                    Me.StreetField = Value
                    Me.RaisePropertyChanged("Street")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 with no Order 1 member is valid; City simply follows the unordered pair.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property City() As Boolean
            Get
                Return Me.CityField
            End Get
            Set
                If (Me.CityField.Equals(Value) <> True) Then
                    Me.CityField = Value
                    Me.RaisePropertyChanged("City")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property StateProvince() As Boolean
            Get
                Return Me.StateProvinceField
            End Get
            Set
                If (Me.StateProvinceField.Equals(Value) <> True) Then
                    Me.StateProvinceField = Value
                    Me.RaisePropertyChanged("StateProvince")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property PostalCode() As Boolean
            Get
                Return Me.PostalCodeField
            End Get
            Set
                If (Me.PostalCodeField.Equals(Value) <> True) Then
                    Me.PostalCodeField = Value
                    Me.RaisePropertyChanged("PostalCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property Country() As Boolean
            Get
                Return Me.CountryField
            End Get
            Set
                If (Me.CountryField.Equals(Value) <> True) Then
                    Me.CountryField = Value
                    Me.RaisePropertyChanged("Country")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Phone is last on the wire at Order 6. A new member needs an Order that leaves the
        ''' existing positions unchanged, or readers expecting this sequence will see elements out
        ''' of place.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property Phone() As Boolean
            Get
                Return Me.PhoneField
            End Get
            Set
                If (Me.PhoneField.Equals(Value) <> True) Then
                    Me.PhoneField = Value
                    Me.RaisePropertyChanged("Phone")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one Boolean for each named operation, plus a CloseBatch value. Verify is written first
    ''' because it has no Order, followed by QueryAccount through Disburse at Orders 1 to 15.
    ''' StoredValueService exposes an instance of this class through its Operations property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Operations", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class Operations
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Each Boolean flag here reads as False whenever its element is missing from the XML.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VerifyField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private QueryAccountField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthAndCaptureField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthorizeField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdjustField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReturnByIdField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReturnUnlinkedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UndoField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaptureField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaptureSelectiveField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaptureAllField As Boolean
        
        ''' <summary>
        ''' Unlike its Boolean neighbours, this field is typed CloseBatch, so a missing element
        ''' leaves it at that type's default value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CloseBatchField As CloseBatch
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private QueryRejectedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ManageAccountField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ManageAccountByIdField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DisburseField As Boolean
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Verify is the only member here without an Order, so the serializer writes it before
        ''' QueryAccount at Order 1.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Verify() As Boolean
            Get
                Return Me.VerifyField
            End Get
            Set
                If (Me.VerifyField.Equals(Value) <> True) Then
                    Me.VerifyField = Value
                    Me.RaisePropertyChanged("Verify")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 1 through 15 run without gaps from QueryAccount to Disburse, so the wire order
        ''' matches the order in which the properties are declared.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property QueryAccount() As Boolean
            Get
                Return Me.QueryAccountField
            End Get
            Set
                If (Me.QueryAccountField.Equals(Value) <> True) Then
                    Me.QueryAccountField = Value
                    Me.RaisePropertyChanged("QueryAccount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property AuthAndCapture() As Boolean
            Get
                Return Me.AuthAndCaptureField
            End Get
            Set
                If (Me.AuthAndCaptureField.Equals(Value) <> True) Then
                    Me.AuthAndCaptureField = Value
                    Me.RaisePropertyChanged("AuthAndCapture")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property Authorize() As Boolean
            Get
                Return Me.AuthorizeField
            End Get
            Set
                If (Me.AuthorizeField.Equals(Value) <> True) Then
                    Me.AuthorizeField = Value
                    Me.RaisePropertyChanged("Authorize")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property Adjust() As Boolean
            Get
                Return Me.AdjustField
            End Get
            Set
                If (Me.AdjustField.Equals(Value) <> True) Then
                    Me.AdjustField = Value
                    Me.RaisePropertyChanged("Adjust")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property ReturnById() As Boolean
            Get
                Return Me.ReturnByIdField
            End Get
            Set
                If (Me.ReturnByIdField.Equals(Value) <> True) Then
                    Me.ReturnByIdField = Value
                    Me.RaisePropertyChanged("ReturnById")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property ReturnUnlinked() As Boolean
            Get
                Return Me.ReturnUnlinkedField
            End Get
            Set
                If (Me.ReturnUnlinkedField.Equals(Value) <> True) Then
                    Me.ReturnUnlinkedField = Value
                    Me.RaisePropertyChanged("ReturnUnlinked")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property Undo() As Boolean
            Get
                Return Me.UndoField
            End Get
            Set
                If (Me.UndoField.Equals(Value) <> True) Then
                    Me.UndoField = Value
                    Me.RaisePropertyChanged("Undo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property Capture() As Boolean
            Get
                Return Me.CaptureField
            End Get
            Set
                If (Me.CaptureField.Equals(Value) <> True) Then
                    Me.CaptureField = Value
                    Me.RaisePropertyChanged("Capture")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property CaptureSelective() As Boolean
            Get
                Return Me.CaptureSelectiveField
            End Get
            Set
                If (Me.CaptureSelectiveField.Equals(Value) <> True) Then
                    Me.CaptureSelectiveField = Value
                    Me.RaisePropertyChanged("CaptureSelective")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property CaptureAll() As Boolean
            Get
                Return Me.CaptureAllField
            End Get
            Set
                If (Me.CaptureAllField.Equals(Value) <> True) Then
                    Me.CaptureAllField = Value
                    Me.RaisePropertyChanged("CaptureAll")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' CloseBatch sits at Order 11, between CaptureAll at 10 and QueryRejected at 12.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Property CloseBatch() As CloseBatch
            Get
                Return Me.CloseBatchField
            End Get
            Set
                ' This setter compares with Equals rather than ReferenceEquals, so whether a
                ' change is detected depends on how the CloseBatch type defines equality.
                If (Me.CloseBatchField.Equals(Value) <> True) Then
                    Me.CloseBatchField = Value
                    Me.RaisePropertyChanged("CloseBatch")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public Property QueryRejected() As Boolean
            Get
                Return Me.QueryRejectedField
            End Get
            Set
                If (Me.QueryRejectedField.Equals(Value) <> True) Then
                    Me.QueryRejectedField = Value
                    Me.RaisePropertyChanged("QueryRejected")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public Property ManageAccount() As Boolean
            Get
                Return Me.ManageAccountField
            End Get
            Set
                If (Me.ManageAccountField.Equals(Value) <> True) Then
                    Me.ManageAccountField = Value
                    Me.RaisePropertyChanged("ManageAccount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public Property ManageAccountById() As Boolean
            Get
                Return Me.ManageAccountByIdField
            End Get
            Set
                If (Me.ManageAccountByIdField.Equals(Value) <> True) Then
                    Me.ManageAccountByIdField = Value
                    Me.RaisePropertyChanged("ManageAccountById")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Disburse is the last element, at Order 15.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public Property Disburse() As Boolean
            Get
                Return Me.DisburseField
            End Get
            Set
                If (Me.DisburseField.Equals(Value) <> True) Then
                    Me.DisburseField = Value
                    Me.RaisePropertyChanged("Disburse")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the sixteen data-member setters above raises this event with its property name
        ''' whenever its value actually changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Creates a new PropertyChangedEventArgs for each call and passes this instance as the
        ''' sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
