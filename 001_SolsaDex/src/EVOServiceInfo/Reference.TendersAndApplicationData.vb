' Defines four data-contract classes, Tenders, WorkflowService, ApplicationData and
' EMVTerminalData, whose XML shape DataContractSerializer reads and writes under one shared
' contract namespace. All four follow one pattern: a private backing field per member, and a
' public DataMember property over it. Each setter stores a new value only when it differs from the
' stored one and then raises PropertyChanged. Each class also has an ExtensionData slot that keeps
' unrecognised XML elements, so a read-modify-write round trip does not drop them. ApplicationData
' refers to an EMVTerminalData instance, which is serialized as a nested element.
' SerializableAttribute lets field-based runtime formatters write the same classes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace EVOServiceInfo
    
    ''' <summary>
    ''' Groups Boolean flags and value-compared settings into one contract. The DataContract Name
    ''' and Namespace, not the VB class name, decide the XML element names. Renaming the class
    ''' leaves the wire format unchanged, but changing Name or Namespace alters it and stops
    ''' messages from matching the peer's contract. DebuggerStepThrough makes the debugger step over
    ''' these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Tenders", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class Tenders
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements the serializer read but could not map to any member, so they are
        ''' written back out on the next serialization. NonSerialized keeps this runtime object out
        ''' of field-based formatter output, since those formatters work on fields rather than on
        ''' DataMember properties.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a field-based formatter read an older stream that lacks this field
        ''' without failing. The field then keeps its default, False here. This is separate from
        ''' DataMember, which governs the XML contract.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PINDebitField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PINlessDebitField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PINDebitReturnSupportTypeField As PINDebitReturnSupportType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PINDebitUndoTenderDataRequiredField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditAuthorizeSupportField As CreditAuthorizeSupportType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private QueryRejectedSupportField As QueryRejectedSupportType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PinDebitUndoSupportField As PinDebitUndoSupportType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BatchAssignmentSupportField As BatchAssignmentSupport
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditReturnSupportTypeField As CreditReturnSupportType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TrackDataSupportField As TrackDataSupportType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CredentialsRequiredField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditReversalSupportTypeField As CreditReversalSupportType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartialApprovalSupportTypeField As PartialApprovalSupportType
        
        ''' <summary>
        ''' Implements IExtensibleDataObject: DataContractSerializer assigns this on read and
        ''' consults it on write. Browsable(False) hides it from property grids. Unlike the data
        ''' members, its setter raises no PropertyChanged.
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
        ''' Credit, PINDebit and PINlessDebit carry no Order, so DataContractSerializer writes them
        ''' first, sorted by ordinal name comparison. That gives Credit, PINDebit, PINlessDebit,
        ''' because uppercase 'D' sorts before lowercase 'l'. The members with Order 3 through 13
        ''' follow in numeric order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Credit As Boolean
            Get
                Return Me.CreditField
            End Get
            Set
                ' The guard skips both the store and the event when the value is unchanged, so
                ' setting Credit to its current value notifies no one. The same guard-then-notify
                ' order repeats in every setter below, and the field is always updated before
                ' listeners run.
                If (Me.CreditField.Equals(value) <> true) Then
                    Me.CreditField = value
                    Me.RaisePropertyChanged("Credit")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PINDebit As Boolean
            Get
                Return Me.PINDebitField
            End Get
            Set
                If (Me.PINDebitField.Equals(value) <> true) Then
                    Me.PINDebitField = value
                    Me.RaisePropertyChanged("PINDebit")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PINlessDebit As Boolean
            Get
                Return Me.PINlessDebitField
            End Get
            Set
                If (Me.PINlessDebitField.Equals(value) <> true) Then
                    Me.PINlessDebitField = value
                    Me.RaisePropertyChanged("PINlessDebit")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order values rank only the ordered members among themselves and need not continue from
        ''' the unordered group. Here 3 makes this the first element written after the three
        ''' unordered ones.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property PINDebitReturnSupportType As PINDebitReturnSupportType
            Get
                Return Me.PINDebitReturnSupportTypeField
            End Get
            Set
                If (Me.PINDebitReturnSupportTypeField.Equals(value) <> true) Then
                    Me.PINDebitReturnSupportTypeField = value
                    Me.RaisePropertyChanged("PINDebitReturnSupportType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property PINDebitUndoTenderDataRequired As Boolean
            Get
                Return Me.PINDebitUndoTenderDataRequiredField
            End Get
            Set
                If (Me.PINDebitUndoTenderDataRequiredField.Equals(value) <> true) Then
                    Me.PINDebitUndoTenderDataRequiredField = value
                    Me.RaisePropertyChanged("PINDebitUndoTenderDataRequired")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property CreditAuthorizeSupport As CreditAuthorizeSupportType
            Get
                Return Me.CreditAuthorizeSupportField
            End Get
            Set
                If (Me.CreditAuthorizeSupportField.Equals(value) <> true) Then
                    Me.CreditAuthorizeSupportField = value
                    Me.RaisePropertyChanged("CreditAuthorizeSupport")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property QueryRejectedSupport As QueryRejectedSupportType
            Get
                Return Me.QueryRejectedSupportField
            End Get
            Set
                If (Me.QueryRejectedSupportField.Equals(value) <> true) Then
                    Me.QueryRejectedSupportField = value
                    Me.RaisePropertyChanged("QueryRejectedSupport")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property PinDebitUndoSupport As PinDebitUndoSupportType
            Get
                Return Me.PinDebitUndoSupportField
            End Get
            Set
                If (Me.PinDebitUndoSupportField.Equals(value) <> true) Then
                    Me.PinDebitUndoSupportField = value
                    Me.RaisePropertyChanged("PinDebitUndoSupport")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property BatchAssignmentSupport As BatchAssignmentSupport
            Get
                Return Me.BatchAssignmentSupportField
            End Get
            Set
                If (Me.BatchAssignmentSupportField.Equals(value) <> true) Then
                    Me.BatchAssignmentSupportField = value
                    Me.RaisePropertyChanged("BatchAssignmentSupport")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property CreditReturnSupportType As CreditReturnSupportType
            Get
                Return Me.CreditReturnSupportTypeField
            End Get
            Set
                If (Me.CreditReturnSupportTypeField.Equals(value) <> true) Then
                    Me.CreditReturnSupportTypeField = value
                    Me.RaisePropertyChanged("CreditReturnSupportType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property TrackDataSupport As TrackDataSupportType
            Get
                Return Me.TrackDataSupportField
            End Get
            Set
                If (Me.TrackDataSupportField.Equals(value) <> true) Then
                    Me.TrackDataSupportField = value
                    Me.RaisePropertyChanged("TrackDataSupport")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Property CredentialsRequired As Boolean
            Get
                Return Me.CredentialsRequiredField
            End Get
            Set
                If (Me.CredentialsRequiredField.Equals(value) <> true) Then
                    Me.CredentialsRequiredField = value
                    Me.RaisePropertyChanged("CredentialsRequired")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public Property CreditReversalSupportType As CreditReversalSupportType
            Get
                Return Me.CreditReversalSupportTypeField
            End Get
            Set
                If (Me.CreditReversalSupportTypeField.Equals(value) <> true) Then
                    Me.CreditReversalSupportTypeField = value
                    Me.RaisePropertyChanged("CreditReversalSupportType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13 makes this the last element Tenders writes. A member added later without an
        ''' Order would be written among the first, alphabetical group, which shifts the element
        ''' sequence that a peer expecting this order would see.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public Property PartialApprovalSupportType As PartialApprovalSupportType
            Get
                Return Me.PartialApprovalSupportTypeField
            End Get
            Set
                If (Me.PartialApprovalSupportTypeField.Equals(value) <> true) Then
                    Me.PartialApprovalSupportTypeField = value
                    Me.RaisePropertyChanged("PartialApprovalSupportType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required by INotifyPropertyChanged. It is raised only through RaisePropertyChanged,
        ''' after a backing field has changed, and never from the ExtensionData setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Passes the property name as a literal string, so renaming a property also needs its
        ''' string changed here, or bound listeners keep watching the old name. RaiseEvent does
        ''' nothing when no handler is attached, as on a freshly created instance that the
        ''' serializer is still filling.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries three String members and one Integer position, using the same change-notifying
    ''' property pattern and extension-data slot as Tenders.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="WorkflowService", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class WorkflowService
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceTypeField As String
        
        ''' <summary>
        ''' Defaults to 0 when the element or stream field is absent. A reader cannot tell that from
        ''' an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrdinalField As Integer
        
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
        ''' ServiceId, ServiceName and ServiceType carry no Order and are written first in that
        ''' alphabetical order. Ordinal follows because of its Order 3.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceId As String
            Get
                Return Me.ServiceIdField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning a different String
                ' instance with the same text stores it and raises ServiceId. Assigning Nothing
                ' over Nothing raises nothing, since ReferenceEquals(Nothing, Nothing) is True.
                If (Object.ReferenceEquals(Me.ServiceIdField, value) <> true) Then
                    Me.ServiceIdField = value
                    Me.RaisePropertyChanged("ServiceId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceName As String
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceType As String
            Get
                Return Me.ServiceTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceTypeField, value) <> true) Then
                    Me.ServiceTypeField = value
                    Me.RaisePropertyChanged("ServiceType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property Ordinal As Integer
            Get
                Return Me.OrdinalField
            End Get
            Set
                ' Integer.Equals compares numerically. For example, setting 2 over 2 raises
                ' nothing, while setting 3 over 2 stores 3 and raises Ordinal.
                If (Me.OrdinalField.Equals(value) <> true) Then
                    Me.OrdinalField = value
                    Me.RaisePropertyChanged("Ordinal")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds a flag, identifiers, capability values, software version text and date, an encryption
    ''' setting and a reference to an EMVTerminalData object. Twelve members carry no Order;
    ''' EncryptionType, DeviceSerialNumber and EMVTerminalData carry Order 12 to 14.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ApplicationData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class ApplicationData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationAttendedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationLocationField As ApplicationLocation
        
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
        ''' Date is a value type, so an absent value reads back as Date's default (Date.MinValue)
        ''' rather than Nothing. Callers cannot tell an unset date from that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SoftwareVersionDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VendorIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EncryptionTypeField As EncryptionType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DeviceSerialNumberField As String
        
        ''' <summary>
        ''' Holds a reference to a separate EMVTerminalData instance, and stays Nothing when the
        ''' element is absent. Because only the reference is stored, changes made later through that
        ''' instance are visible here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EMVTerminalDataField As EMVTerminalData
        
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
        ''' The twelve unordered members are written by ordinal name: ApplicationAttended,
        ''' ApplicationLocation, ApplicationName, DeveloperId, HardwareType, PINCapability,
        ''' PTLSSocketId ('I' before 'T'), ReadCapability, SerialNumber, SoftwareVersion,
        ''' SoftwareVersionDate, VendorId. EncryptionType, DeviceSerialNumber and EMVTerminalData
        ''' then follow by Order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationAttended As Boolean
            Get
                Return Me.ApplicationAttendedField
            End Get
            Set
                If (Me.ApplicationAttendedField.Equals(value) <> true) Then
                    Me.ApplicationAttendedField = value
                    Me.RaisePropertyChanged("ApplicationAttended")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationLocation As ApplicationLocation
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
        Public Property ApplicationName As String
            Get
                Return Me.ApplicationNameField
            End Get
            Set
                ' As in WorkflowService, strings use reference comparison here, so equal text in a
                ' new String instance still raises ApplicationName.
                If (Object.ReferenceEquals(Me.ApplicationNameField, value) <> true) Then
                    Me.ApplicationNameField = value
                    Me.RaisePropertyChanged("ApplicationName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DeveloperId As String
            Get
                Return Me.DeveloperIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DeveloperIdField, value) <> true) Then
                    Me.DeveloperIdField = value
                    Me.RaisePropertyChanged("DeveloperId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HardwareType As HardwareType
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
        Public Property PINCapability As PINCapability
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
        Public Property PTLSSocketId As String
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
        Public Property ReadCapability As ReadCapability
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
        Public Property SerialNumber As String
            Get
                Return Me.SerialNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SerialNumberField, value) <> true) Then
                    Me.SerialNumberField = value
                    Me.RaisePropertyChanged("SerialNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SoftwareVersion As String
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
        Public Property SoftwareVersionDate As Date
            Get
                Return Me.SoftwareVersionDateField
            End Get
            Set
                ' DateTime.Equals compares tick counts only. Two values with the same ticks but a
                ' different Kind therefore count as equal and raise nothing.
                If (Me.SoftwareVersionDateField.Equals(value) <> true) Then
                    Me.SoftwareVersionDateField = value
                    Me.RaisePropertyChanged("SoftwareVersionDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VendorId As String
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
        ''' Order 12 ranks EncryptionType first among the three ordered members. It does not fix a
        ''' position among all members; with twelve unordered members before it, it lands
        ''' thirteenth.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public Property EncryptionType As EncryptionType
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
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public Property DeviceSerialNumber As String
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
        ''' Order 14 makes the nested terminal data the last element ApplicationData writes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public Property EMVTerminalData As EMVTerminalData
            Get
                Return Me.EMVTerminalDataField
            End Get
            Set
                ' Compared by reference, so assigning the same instance again raises nothing.
                ' Edits to the nested object's own properties raise that object's PropertyChanged,
                ' not this class's. Listeners here must also subscribe to the nested instance to
                ' see those edits.
                If (Object.ReferenceEquals(Me.EMVTerminalDataField, value) <> true) Then
                    Me.EMVTerminalDataField = value
                    Me.RaisePropertyChanged("EMVTerminalData")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Handlers run synchronously inside the setter, so a handler that throws propagates out of
        ''' the property assignment after the field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the terminal settings that ApplicationData references through its EMVTerminalData
    ''' property. It has one Boolean and five value-compared members, none with an Order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EMVTerminalData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"),  _
     System.SerializableAttribute()>  _
    Public Class EMVTerminalData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardDataOutputCapabilityField As CardDataOutputCapability
        
        ''' <summary>
        ''' Defaults to False when absent from an incoming message or a field-based stream.
        ''' </summary>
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
        ''' With no Order on any member, the serializer writes them in ordinal name order:
        ''' CardDataOutputCapability, CardRetentionCapability, CardholderAuthenticationCapability,
        ''' PINMaxCharacters, TerminalOperator, TerminalOutputCapability. Uppercase 'D' and 'R' sort
        ''' before lowercase 'h', and 'p' sorts before 'u', which places Operator before Output.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardDataOutputCapability As CardDataOutputCapability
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
        Public Property CardRetentionCapability As Boolean
            Get
                Return Me.CardRetentionCapabilityField
            End Get
            Set
                If (Me.CardRetentionCapabilityField.Equals(value) <> true) Then
                    Me.CardRetentionCapabilityField = value
                    Me.RaisePropertyChanged("CardRetentionCapability")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardholderAuthenticationCapability As CardholderAuthenticationCapability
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
        Public Property PINMaxCharacters As PINMaxCharacters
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
        Public Property TerminalOperator As TerminalOperator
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
        Public Property TerminalOutputCapability As TerminalOutputCapability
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
        ''' Each instance raises this only for its own members. A change here is not reported
        ''' through the containing ApplicationData's event, and a change there is not reported here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs on each call and always passes this instance as
        ''' sender. One handler shared across several EMVTerminalData objects can therefore tell
        ''' them apart by sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
