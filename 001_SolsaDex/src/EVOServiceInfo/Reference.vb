' Defines data contracts for the DataContractSerializer that describe a CWS service-information
' reply and the faults it can return. ServiceInformation is the root object. It holds arrays of
' BankcardService, ElectronicCheckingService, StoredValueService and Workflow entries, which the
' serializer fills member by member. Faults form a hierarchy rooted at CWSBaseFault, whose
' KnownType list lets a derived fault arrive where the base type is declared;
' CWSValidationResultFault carries an array of CWSValidationErrorFault entries. Each class keeps
' XML it does not recognize in ExtensionData so that it survives a round trip, and each
' data-member setter raises PropertyChanged only after it detects a change.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace EVOServiceInfo
    
    ''' <summary>
    ''' The KnownType entries tell the serializer which subclasses may appear in place of
    ''' CWSBaseFault, so a message typed as one of the three listed faults is materialized as that
    ''' subclass; a contract type outside this list cannot be resolved. The namespace is built from
    ''' two literals joined with &amp;, and only the joined value matters to the serializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CWSBaseFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Fault"& _ 
        "s"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SolsaDex.EVOServiceInfo.CWSServiceInformationUnavailableFault)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SolsaDex.EVOServiceInfo.CWSValidationResultFault)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SolsaDex.EVOServiceInfo.CWSFault))>  _
    Public Class CWSBaseFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements the contract does not define, so they are written back out when the
        ''' object is serialized again. NonSerialized keeps it out of the formatter-based streams
        ''' that SerializableAttribute enables; only the data-contract serializer carries it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept streams that lack this field
        ''' instead of failing. When a data-contract message omits the element, the value stays 0,
        ''' because the serializer creates the object without running a constructor and never writes
        ''' the field.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HelpURLField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OperationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProblemTypeField As String
        
        ''' <summary>
        ''' The serializer fills this during deserialization and reads it back during serialization.
        ''' Replacing it discards any unknown elements it held, and unlike the data members,
        ''' assigning it raises no PropertyChanged event.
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
        ''' Integer is a value type, so the setter compares with Equals: assigning 0 to a fresh
        ''' fault raises nothing, while changing 0 to 5 raises one PropertyChanged("ErrorID").
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorID() As Integer
            Get
                Return Me.ErrorIDField
            End Get
            Set
                If (Me.ErrorIDField.Equals(value) <> true) Then
                    Me.ErrorIDField = value
                    Me.RaisePropertyChanged("ErrorID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Strings are compared by reference, not by content. A different String instance holding
        ''' the same text as HelpURL is still stored and still raises PropertyChanged. Assigning the
        ''' very same instance, or Nothing when the field is already Nothing, raises nothing. Every
        ''' String, array and object setter in these classes follows this rule.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HelpURL() As String
            Get
                Return Me.HelpURLField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HelpURLField, value) <> true) Then
                    Me.HelpURLField = value
                    Me.RaisePropertyChanged("HelpURL")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Operation() As String
            Get
                Return Me.OperationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OperationField, value) <> true) Then
                    Me.OperationField = value
                    Me.RaisePropertyChanged("Operation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProblemType() As String
            Get
                Return Me.ProblemTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ProblemTypeField, value) <> true) Then
                    Me.ProblemTypeField = value
                    Me.RaisePropertyChanged("ProblemType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers receive the name of each changed property; VB keeps the handler list in the
        ''' hidden PropertyChangedEvent field that RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived faults such as CWSValidationResultFault raise changes to their own
        ''' members through this base event rather than declaring a separate one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local before the Nothing test. A handler removed by
            ' another thread between the test and the call then cannot turn the call into a null
            ' invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the change notice is dropped, not
            ' queued. Handlers run synchronously on the setter's thread, so an exception thrown by
            ' one escapes from the property setter after the field has already been updated.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds no members. It differs from CWSFault and the base only by its contract name, so code
    ''' tells these faults apart by their runtime type, not by their data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CWSServiceInformationUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Fault"& _ 
        "s")>  _
    Public Class CWSServiceInformationUnavailableFault
        Inherits SolsaDex.EVOServiceInfo.CWSBaseFault
    End Class
    
    ''' <summary>
    ''' Extends the base fault with a list of individual validation errors. Errors and the four
    ''' inherited members all report through the base PropertyChanged event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CWSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Fault"& _ 
        "s")>  _
    Public Class CWSValidationResultFault
        Inherits SolsaDex.EVOServiceInfo.CWSBaseFault
        
        ''' <summary>
        ''' Stays Nothing when the message has no Errors element, so readers must test for Nothing
        ''' before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorsField() As SolsaDex.EVOServiceInfo.CWSValidationErrorFault
        
        ''' <summary>
        ''' Errors is the only place in these contracts where CWSValidationErrorFault appears as a
        ''' member type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Errors() As SolsaDex.EVOServiceInfo.CWSValidationErrorFault()
            Get
                Return Me.ErrorsField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged. Writing into an element
                ' of the current array, as in Errors(0) = x, changes the data without any event.
                If (Object.ReferenceEquals(Me.ErrorsField, value) <> true) Then
                    Me.ErrorsField = value
                    Me.RaisePropertyChanged("Errors")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Like CWSServiceInformationUnavailableFault, a subtype with no extra members. It is listed
    ''' among CWSBaseFault's known types, so it can be received where the base is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CWSFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Fault"& _ 
        "s")>  _
    Public Class CWSFault
        Inherits SolsaDex.EVOServiceInfo.CWSBaseFault
    End Class
    
    ''' <summary>
    ''' Does not inherit from CWSBaseFault, so it keeps its own ExtensionData, event and
    ''' RaisePropertyChanged, and it is absent from the base fault's known-type list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CWSValidationErrorFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation/Fault"& _ 
        "s")>  _
    Public Class CWSValidationErrorFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same role as in CWSBaseFault: it keeps unrecognized elements of one error entry for the
        ''' round trip and is left out of formatter-based serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Starts as EErrorType.Validation (0) when the message omits the element, so a missing
        ''' type reads the same as an explicit Validation.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorTypeField As SolsaDex.EVOServiceInfo.CWSValidationErrorFault.EErrorType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RuleKeyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RuleLocationKeyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RuleMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionIdField As String
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorType() As SolsaDex.EVOServiceInfo.CWSValidationErrorFault.EErrorType
            Get
                Return Me.ErrorTypeField
            End Get
            Set
                ' Enum values are compared with Equals on their underlying Integer. Setting
                ' Processing over Processing raises nothing, while changing Validation (0) to
                ' System (2) raises one event.
                If (Me.ErrorTypeField.Equals(value) <> true) Then
                    Me.ErrorTypeField = value
                    Me.RaisePropertyChanged("ErrorType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RuleKey() As String
            Get
                Return Me.RuleKeyField
            End Get
            Set
                ' The same reference rule as the fault strings applies here: equal text in a new
                ' String instance still counts as a change and raises RuleKey.
                If (Object.ReferenceEquals(Me.RuleKeyField, value) <> true) Then
                    Me.RuleKeyField = value
                    Me.RaisePropertyChanged("RuleKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RuleLocationKey() As String
            Get
                Return Me.RuleLocationKeyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RuleLocationKeyField, value) <> true) Then
                    Me.RuleLocationKeyField = value
                    Me.RaisePropertyChanged("RuleLocationKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RuleMessage() As String
            Get
                Return Me.RuleMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RuleMessageField, value) <> true) Then
                    Me.RuleMessageField = value
                    Me.RaisePropertyChanged("RuleMessage")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Uses the same copy-then-test pattern as CWSBaseFault.RaisePropertyChanged. The copy
        ''' exists because this class shares no base class with the faults.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        
        ''' <summary>
        ''' The contract name includes the enclosing class name and a dot, so the wire name of this
        ''' nested enum differs from the plain name EErrorType. The namespace is again split across
        ''' two joined literals.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
         System.Runtime.Serialization.DataContractAttribute(Name:="CWSValidationErrorFault.EErrorType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInform"& _ 
            "ation/Faults")>  _
        Public Enum EErrorType As Integer
            
            ''' <summary>
            ''' EnumMember makes the serializer write the member name rather than the number. An
            ''' incoming name not listed in this enum causes deserialization to fail rather than
            ''' fall back to a default.
            ''' </summary>
            <Global.System.Runtime.Serialization.EnumMemberAttribute()>  _
            Validation = 0
            
            <Global.System.Runtime.Serialization.EnumMemberAttribute()>  _
            Processing = 1
            
            ''' <summary>
            ''' Inside EErrorType the name System resolves to this member, so the member attributes
            ''' spell out Global.System to reach the framework namespace.
            ''' </summary>
            <Global.System.Runtime.Serialization.EnumMemberAttribute()>  _
            System = 2
        End Enum
    End Class
    
    ''' <summary>
    ''' Root object of the service-information reply. Any of its four arrays can be Nothing when its
    ''' element is absent, so each needs a Nothing test before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ServiceInformation", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Class ServiceInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds unknown elements of the reply for the round trip and is kept out of
        ''' formatter-based serialization, as in the other classes.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The setters store arrays as given, with no copy. A caller that keeps its own reference
        ''' to an assigned array can change the contents seen here without raising any event.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BankcardServicesField() As SolsaDex.EVOServiceInfo.BankcardService
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ElectronicCheckingServicesField() As SolsaDex.EVOServiceInfo.ElectronicCheckingService
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StoredValueServicesField() As SolsaDex.EVOServiceInfo.StoredValueService
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WorkflowsField() As SolsaDex.EVOServiceInfo.Workflow
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BankcardServices() As SolsaDex.EVOServiceInfo.BankcardService()
            Get
                Return Me.BankcardServicesField
            End Get
            Set
                ' Only a new array reference raises PropertyChanged. Adding a service by editing
                ' elements of the current array goes unnoticed by listeners.
                If (Object.ReferenceEquals(Me.BankcardServicesField, value) <> true) Then
                    Me.BankcardServicesField = value
                    Me.RaisePropertyChanged("BankcardServices")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ElectronicCheckingServices() As SolsaDex.EVOServiceInfo.ElectronicCheckingService()
            Get
                Return Me.ElectronicCheckingServicesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ElectronicCheckingServicesField, value) <> true) Then
                    Me.ElectronicCheckingServicesField = value
                    Me.RaisePropertyChanged("ElectronicCheckingServices")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StoredValueServices() As SolsaDex.EVOServiceInfo.StoredValueService()
            Get
                Return Me.StoredValueServicesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StoredValueServicesField, value) <> true) Then
                    Me.StoredValueServicesField = value
                    Me.RaisePropertyChanged("StoredValueServices")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same reference comparison and Nothing rules as the three service arrays
        ''' above.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Workflows() As SolsaDex.EVOServiceInfo.Workflow()
            Get
                Return Me.WorkflowsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.WorkflowsField, value) <> true) Then
                    Me.WorkflowsField = value
                    Me.RaisePropertyChanged("Workflows")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-test raise as in the fault classes; handlers run synchronously inside the
        ''' setter that triggered them.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Besides the ServiceId, ServiceName, Operations and Tenders members it shares with
    ''' ElectronicCheckingService, this contract carries batching limits, a cutoff time, an
    ''' encryption key string and several Boolean flags, mostly in an explicit element order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardService", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Class BankcardService
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Boolean members start False when their element is absent, so here an absent element
        ''' cannot be told apart from an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AlternativeMerchantDataField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AutoBatchField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AVSDataField As SolsaDex.EVOServiceInfo.BankcardServiceAVSData
        
        ''' <summary>
        ''' An absent element leaves DateTime.MinValue, because the field is never written during
        ''' deserialization.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CutoffTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EncryptionKeyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ManagedBillingField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MaximumBatchItemsField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MaximumLineItemsField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MultiplePartialCaptureField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OperationsField As SolsaDex.EVOServiceInfo.Operations
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PurchaseCardLevelField As SolsaDex.EVOServiceInfo.PurchaseCardLevel
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TendersField As SolsaDex.EVOServiceInfo.Tenders
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' AlternativeMerchantData and AutoBatch have no Order, so the serializer places them
        ''' before every ordered member and sorts the two by name. Reordering these declarations in
        ''' source changes nothing on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AlternativeMerchantData() As Boolean
            Get
                Return Me.AlternativeMerchantDataField
            End Get
            Set
                If (Me.AlternativeMerchantDataField.Equals(value) <> true) Then
                    Me.AlternativeMerchantDataField = value
                    Me.RaisePropertyChanged("AlternativeMerchantData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AutoBatch() As Boolean
            Get
                Return Me.AutoBatchField
            End Get
            Set
                If (Me.AutoBatchField.Equals(value) <> true) Then
                    Me.AutoBatchField = value
                    Me.RaisePropertyChanged("AutoBatch")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' From here on, Order values 2 through 13 fix the element sequence. Members sort first by
        ''' Order and then by name, and only relative order matters, so no member needs Order 1. A
        ''' new member inserted without an Order would serialize before AVSData.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property AVSData() As SolsaDex.EVOServiceInfo.BankcardServiceAVSData
            Get
                Return Me.AVSDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AVSDataField, value) <> true) Then
                    Me.AVSDataField = value
                    Me.RaisePropertyChanged("AVSData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property CutoffTime() As Date
            Get
                Return Me.CutoffTimeField
            End Get
            Set
                ' DateTime.Equals compares ticks only. Assigning a value with the same ticks but a
                ' different Kind raises no event and keeps the old Kind in the field.
                If (Me.CutoffTimeField.Equals(value) <> true) Then
                    Me.CutoffTimeField = value
                    Me.RaisePropertyChanged("CutoffTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property EncryptionKey() As String
            Get
                Return Me.EncryptionKeyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EncryptionKeyField, value) <> true) Then
                    Me.EncryptionKeyField = value
                    Me.RaisePropertyChanged("EncryptionKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property ManagedBilling() As Boolean
            Get
                Return Me.ManagedBillingField
            End Get
            Set
                If (Me.ManagedBillingField.Equals(value) <> true) Then
                    Me.ManagedBillingField = value
                    Me.RaisePropertyChanged("ManagedBilling")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Long holds a 64-bit count. A missing element leaves 0, which here cannot be told apart
        ''' from a 0 sent by the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property MaximumBatchItems() As Long
            Get
                Return Me.MaximumBatchItemsField
            End Get
            Set
                ' Example: after an absent element the field is 0; setting 500 raises one
                ' PropertyChanged("MaximumBatchItems"), and setting 500 again raises none.
                If (Me.MaximumBatchItemsField.Equals(value) <> true) Then
                    Me.MaximumBatchItemsField = value
                    Me.RaisePropertyChanged("MaximumBatchItems")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property MaximumLineItems() As Long
            Get
                Return Me.MaximumLineItemsField
            End Get
            Set
                If (Me.MaximumLineItemsField.Equals(value) <> true) Then
                    Me.MaximumLineItemsField = value
                    Me.RaisePropertyChanged("MaximumLineItems")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property MultiplePartialCapture() As Boolean
            Get
                Return Me.MultiplePartialCaptureField
            End Get
            Set
                If (Me.MultiplePartialCaptureField.Equals(value) <> true) Then
                    Me.MultiplePartialCaptureField = value
                    Me.RaisePropertyChanged("MultiplePartialCapture")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property Operations() As SolsaDex.EVOServiceInfo.Operations
            Get
                Return Me.OperationsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OperationsField, value) <> true) Then
                    Me.OperationsField = value
                    Me.RaisePropertyChanged("Operations")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property PurchaseCardLevel() As SolsaDex.EVOServiceInfo.PurchaseCardLevel
            Get
                Return Me.PurchaseCardLevelField
            End Get
            Set
                ' PurchaseCardLevel is compared with Equals rather than ReferenceEquals, the same
                ' as the Boolean, Long and Date members of this class.
                If (Me.PurchaseCardLevelField.Equals(value) <> true) Then
                    Me.PurchaseCardLevelField = value
                    Me.RaisePropertyChanged("PurchaseCardLevel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public Property Tenders() As SolsaDex.EVOServiceInfo.Tenders
            Get
                Return Me.TendersField
            End Get
            Set
                ' Tenders is compared by reference, so only a different object instance counts as
                ' a change. Changing members of the current Tenders object raises no event here.
                If (Object.ReferenceEquals(Me.TendersField, value) <> true) Then
                    Me.TendersField = value
                    Me.RaisePropertyChanged("Tenders")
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
    ''' Carries only ServiceId, ServiceName, Operations and Tenders, which BankcardService also has.
    ''' None of them has an Order, so they serialize alphabetically. The namespace is joined with an
    ''' empty literal, which leaves it equal to ServiceInformation's namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicCheckingService", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation"& _ 
        "")>  _
    Public Class ElectronicCheckingService
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Same Operations type as BankcardService.Operations, so code that reads one can read the
        ''' other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OperationsField As SolsaDex.EVOServiceInfo.Operations
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TendersField As SolsaDex.EVOServiceInfo.Tenders
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter compares by reference, so assigning the Operations object already held raises
        ''' nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Operations() As SolsaDex.EVOServiceInfo.Operations
            Get
                Return Me.OperationsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OperationsField, value) <> true) Then
                    Me.OperationsField = value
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tenders() As SolsaDex.EVOServiceInfo.Tenders
            Get
                Return Me.TendersField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TendersField, value) <> true) Then
                    Me.TendersField = value
                    Me.RaisePropertyChanged("Tenders")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Repeats the copy-then-test raise used by every class here, each keeping its own copy
        ''' because none of them derives from another of these service classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
