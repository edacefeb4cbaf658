' Declares three data contracts for transaction data services: TransactionInformation,
' TransactionNotification and CWSTransaction. Each class keeps its values in private backing
' fields. Each value is exposed through a DataMember property whose setter writes the field and
' raises PropertyChanged only when the new value differs from the stored one. The three classes
' share no state, and no call order is required between them. TransactionInformation and
' TransactionNotification both carry a ReconciliationBalance and a ReconciliationState, but
' nothing here links them. CWSTransaction only groups references to other contract objects.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace EvoDataServices
    
    ''' <summary>
    ''' The contract Name and Namespace decide the element names this class is matched against on
    ''' the wire, so changing either stops incoming messages from binding to it. Because no
    ''' DataMember gives an explicit Name or Order, each element is named after its property, and
    ''' the serializer orders members alphabetically. That is the order the properties appear in
    ''' below. The Serializable attribute separately allows formatter serialization of the private
    ''' fields, which is what the NonSerialized and OptionalField marks on those fields govern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionInformation", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS"),  _
     System.SerializableAttribute()>  _
    Public Class TransactionInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept out of formatter serialization by NonSerialized. The data contract serializer
        ''' reaches it through the ExtensionData property, where it stores elements it did not
        ''' recognise so they can be written back out unchanged.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter stream that lacks this field deserialize without error,
        ''' leaving the default value (0D here). Every other field in these classes carries the same
        ''' mark for the same reason.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApprovalCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BankcardDataField As BankcardData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BatchIdField As String
        
        ''' <summary>
        ''' Declared Nullable, so an unset capture time stays Nothing. TransactionTimestamp, by
        ''' contrast, is a plain Date that always holds some value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaptureDateTimeField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaptureStateField As CaptureState
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaptureStatusMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CapturedAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ElectronicCheckDataField As ElectronicCheckData
        
        ''' <summary>
        ''' The setter for this field uses Equals rather than ReferenceEquals, which is the same
        ''' comparison used for the Decimal, Date and state fields.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsAcknowledgedField As BooleanParameter
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MaskedPANField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MerchantProfileIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrderNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OriginatorTransactionIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReconciliationBalanceField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReconciliationStateField As ReconciliationState
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceKeyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceTransactionIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As Status
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StoredValueDataField As StoredValueData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionClassTypePairField As TransactionClassTypePair
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionStateField As TransactionState
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionStatusCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionTimestampField As Date
        
        '''<summary>
        '''Gets or sets the extension data.
        '''</summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Assigned with no equality check and no PropertyChanged, so storing round-trip
                ' data never notifies listeners.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember without IsRequired means a message missing Amount still deserializes and
        ''' leaves 0D. The serializer assigns through this setter, so the change check below also
        ''' runs during deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return Me.AmountField
            End Get
            Set
                ' Decimal.Equals compares numeric value, not scale. If the field holds 1.0D and
                ' 1.00D is assigned, Equals is True, so no event is raised and the field keeps
                ' 1.0D with its original scale.
                If (Me.AmountField.Equals(value) <> true) Then
                    Me.AmountField = value
                    Me.RaisePropertyChanged("Amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApprovalCode() As String
            Get
                Return Me.ApprovalCodeField
            End Get
            Set
                ' ReferenceEquals checks object identity, not text. Two separate String instances
                ' with the same characters count as different, so the event fires even though the
                ' text is unchanged. Assigning Nothing over Nothing raises nothing, while Nothing
                ' and an empty string count as different.
                If (Object.ReferenceEquals(Me.ApprovalCodeField, value) <> true) Then
                    Me.ApprovalCodeField = value
                    Me.RaisePropertyChanged("ApprovalCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BankcardData() As BankcardData
            Get
                Return Me.BankcardDataField
            End Get
            Set
                ' Only replacing the BankcardData object with another instance raises this event.
                ' Changing properties inside the existing instance does not notify through this
                ' class.
                If (Object.ReferenceEquals(Me.BankcardDataField, value) <> true) Then
                    Me.BankcardDataField = value
                    Me.RaisePropertyChanged("BankcardData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BatchId() As String
            Get
                Return Me.BatchIdField
            End Get
            Set
                ' BatchId follows the same identity rule as the other String properties: equal
                ' text in a new String instance still counts as a change.
                If (Object.ReferenceEquals(Me.BatchIdField, value) <> true) Then
                    Me.BatchIdField = value
                    Me.RaisePropertyChanged("BatchId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CaptureDateTime() As System.Nullable(Of Date)
            Get
                Return Me.CaptureDateTimeField
            End Get
            Set
                ' Nullable Equals treats Nothing and Nothing as equal and treats Nothing versus a
                ' value as different. Two values are compared with Date.Equals, which looks only
                ' at ticks. A Utc and a Local date with the same ticks therefore count as equal,
                ' and the stored Kind is kept.
                If (Me.CaptureDateTimeField.Equals(value) <> true) Then
                    Me.CaptureDateTimeField = value
                    Me.RaisePropertyChanged("CaptureDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CaptureState() As CaptureState
            Get
                Return Me.CaptureStateField
            End Get
            Set
                ' CaptureState is compared by value, so assigning the state already held raises no
                ' event.
                If (Me.CaptureStateField.Equals(value) <> true) Then
                    Me.CaptureStateField = value
                    Me.RaisePropertyChanged("CaptureState")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CaptureStatusMessage() As String
            Get
                Return Me.CaptureStatusMessageField
            End Get
            Set
                ' The capture message is held as given; nothing here ties its content to
                ' CaptureState.
                If (Object.ReferenceEquals(Me.CaptureStatusMessageField, value) <> true) Then
                    Me.CaptureStatusMessageField = value
                    Me.RaisePropertyChanged("CaptureStatusMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CapturedAmount() As Decimal
            Get
                Return Me.CapturedAmountField
            End Get
            Set
                ' CapturedAmount is stored independently of Amount. No check keeps it at or below
                ' Amount, so any Decimal, including a negative one, is accepted.
                If (Me.CapturedAmountField.Equals(value) <> true) Then
                    Me.CapturedAmountField = value
                    Me.RaisePropertyChanged("CapturedAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerId() As String
            Get
                Return Me.CustomerIdField
            End Get
            Set
                ' Changing CustomerId fires only this property's name. Listeners tracking other
                ' identifiers are not notified.
                If (Object.ReferenceEquals(Me.CustomerIdField, value) <> true) Then
                    Me.CustomerIdField = value
                    Me.RaisePropertyChanged("CustomerId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ElectronicCheckData() As ElectronicCheckData
            Get
                Return Me.ElectronicCheckDataField
            End Get
            Set
                ' Uses the same reference-only rule as BankcardData. Both payment-data properties
                ' can hold objects at the same time, because nothing here clears one when the
                ' other is set.
                If (Object.ReferenceEquals(Me.ElectronicCheckDataField, value) <> true) Then
                    Me.ElectronicCheckDataField = value
                    Me.RaisePropertyChanged("ElectronicCheckData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsAcknowledged() As BooleanParameter
            Get
                Return Me.IsAcknowledgedField
            End Get
            Set
                ' Compared with Equals, so re-assigning the same acknowledgement value raises no
                ' event.
                If (Me.IsAcknowledgedField.Equals(value) <> true) Then
                    Me.IsAcknowledgedField = value
                    Me.RaisePropertyChanged("IsAcknowledged")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MaskedPAN() As String
            Get
                Return Me.MaskedPANField
            End Get
            Set
                ' Stored exactly as assigned. No masking or format check happens in this setter.
                If (Object.ReferenceEquals(Me.MaskedPANField, value) <> true) Then
                    Me.MaskedPANField = value
                    Me.RaisePropertyChanged("MaskedPAN")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MerchantProfileId() As String
            Get
                Return Me.MerchantProfileIdField
            End Get
            Set
                ' Changing MerchantProfileId fires only this property's name, so listeners that
                ' depend on it must watch this name specifically.
                If (Object.ReferenceEquals(Me.MerchantProfileIdField, value) <> true) Then
                    Me.MerchantProfileIdField = value
                    Me.RaisePropertyChanged("MerchantProfileId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OrderNumber() As String
            Get
                Return Me.OrderNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OrderNumberField, value) <> true) Then
                    Me.OrderNumberField = value
                    Me.RaisePropertyChanged("OrderNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OriginatorTransactionId() As String
            Get
                Return Me.OriginatorTransactionIdField
            End Get
            Set
                ' OriginatorTransactionId is kept apart from TransactionId and
                ' ServiceTransactionId, and no setter keeps these three identifiers consistent
                ' with one another.
                If (Object.ReferenceEquals(Me.OriginatorTransactionIdField, value) <> true) Then
                    Me.OriginatorTransactionIdField = value
                    Me.RaisePropertyChanged("OriginatorTransactionId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReconciliationBalance() As Decimal
            Get
                Return Me.ReconciliationBalanceField
            End Get
            Set
                ' Accepts any Decimal. As with Amount, a value differing only in scale, for
                ' example 5.0D after 5D, is treated as unchanged and the old scale is kept.
                If (Me.ReconciliationBalanceField.Equals(value) <> true) Then
                    Me.ReconciliationBalanceField = value
                    Me.RaisePropertyChanged("ReconciliationBalance")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReconciliationState() As ReconciliationState
            Get
                Return Me.ReconciliationStateField
            End Get
            Set
                ' ReconciliationState is set independently of ReconciliationBalance, so a change
                ' to one raises no event for the other.
                If (Me.ReconciliationStateField.Equals(value) <> true) Then
                    Me.ReconciliationStateField = value
                    Me.RaisePropertyChanged("ReconciliationState")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Reference() As String
            Get
                Return Me.ReferenceField
            End Get
            Set
                ' A property named Reference follows the same identity check as the other strings:
                ' assigning a new String with the same text raises the event again.
                If (Object.ReferenceEquals(Me.ReferenceField, value) <> true) Then
                    Me.ReferenceField = value
                    Me.RaisePropertyChanged("Reference")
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
        Public Property ServiceKey() As String
            Get
                Return Me.ServiceKeyField
            End Get
            Set
                ' ServiceKey is treated like every other String member: stored as assigned and
                ' notified on any reference change.
                If (Object.ReferenceEquals(Me.ServiceKeyField, value) <> true) Then
                    Me.ServiceKeyField = value
                    Me.RaisePropertyChanged("ServiceKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceTransactionId() As String
            Get
                Return Me.ServiceTransactionIdField
            End Get
            Set
                ' ServiceTransactionId has no link to ServiceId here; setting one leaves the other
                ' untouched.
                If (Object.ReferenceEquals(Me.ServiceTransactionIdField, value) <> true) Then
                    Me.ServiceTransactionIdField = value
                    Me.RaisePropertyChanged("ServiceTransactionId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Status() As Status
            Get
                Return Me.StatusField
            End Get
            Set
                ' Status is compared with Equals, like the other state-like members, so only a
                ' differing value raises the event.
                If (Me.StatusField.Equals(value) <> true) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StoredValueData() As StoredValueData
            Get
                Return Me.StoredValueDataField
            End Get
            Set
                ' Only a new StoredValueData instance triggers notification, not edits made inside
                ' the current one.
                If (Object.ReferenceEquals(Me.StoredValueDataField, value) <> true) Then
                    Me.StoredValueDataField = value
                    Me.RaisePropertyChanged("StoredValueData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionClassTypePair() As TransactionClassTypePair
            Get
                Return Me.TransactionClassTypePairField
            End Get
            Set
                ' The pair is held by reference. Two distinct instances with identical contents
                ' still count as a change and raise the event.
                If (Object.ReferenceEquals(Me.TransactionClassTypePairField, value) <> true) Then
                    Me.TransactionClassTypePairField = value
                    Me.RaisePropertyChanged("TransactionClassTypePair")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionId() As String
            Get
                Return Me.TransactionIdField
            End Get
            Set
                ' TransactionId is not checked for Nothing or empty text, so Nothing is accepted
                ' and raises the event if the field held a string.
                If (Object.ReferenceEquals(Me.TransactionIdField, value) <> true) Then
                    Me.TransactionIdField = value
                    Me.RaisePropertyChanged("TransactionId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionState() As TransactionState
            Get
                Return Me.TransactionStateField
            End Get
            Set
                ' TransactionState is compared with Equals, so assigning the current state again
                ' is silent.
                If (Me.TransactionStateField.Equals(value) <> true) Then
                    Me.TransactionStateField = value
                    Me.RaisePropertyChanged("TransactionState")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionStatusCode() As String
            Get
                Return Me.TransactionStatusCodeField
            End Get
            Set
                ' TransactionStatusCode is kept as free text. Nothing here relates it to Status or
                ' TransactionState.
                If (Object.ReferenceEquals(Me.TransactionStatusCodeField, value) <> true) Then
                    Me.TransactionStatusCodeField = value
                    Me.RaisePropertyChanged("TransactionStatusCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionTimestamp() As Date
            Get
                Return Me.TransactionTimestampField
            End Get
            Set
                ' Date.Equals compares ticks only. Assigning the same instant with a different
                ' Kind raises no event and leaves the old Kind in place. If this member is never
                ' set, the field keeps the default Date, which is still written out because
                ' EmitDefaultValue is not turned off.
                If (Me.TransactionTimestampField.Equals(value) <> true) Then
                    Me.TransactionTimestampField = value
                    Me.RaisePropertyChanged("TransactionTimestamp")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously inside the setter that changed the value, on the caller's
        ''' thread, after the field has already been updated.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can raise the event for their own members. The name
        ''' passed in must match the property name exactly, or binding listeners will ignore the
        ''' notification. Renaming a property therefore means changing its string literal too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. The
            ' sender passed is always the instance whose field changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A smaller contract in the same namespace, built on the same pattern. Its element names come
    ''' from its four property names and are serialized alphabetically.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionNotification", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS"),  _
     System.SerializableAttribute()>  _
    Public Class TransactionNotification
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Plain Date, not Nullable, so a notification without a date still carries the default
        ''' Date value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NotificationDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReconciliationBalanceField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReconciliationStateField As ReconciliationState
        
        ''' <summary>
        ''' Holds the notification content as one string. This class neither parses nor validates
        ''' it, so any text or Nothing is stored as given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SerializedNotificationField As String
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NotificationDate() As Date
            Get
                Return Me.NotificationDateField
            End Get
            Set
                ' Date.Equals compares ticks only, so re-assigning the same instant with another
                ' Kind is silent and keeps the stored Kind.
                If (Me.NotificationDateField.Equals(value) <> true) Then
                    Me.NotificationDateField = value
                    Me.RaisePropertyChanged("NotificationDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReconciliationBalance() As Decimal
            Get
                Return Me.ReconciliationBalanceField
            End Get
            Set
                ' Same Decimal rule as in TransactionInformation: a value equal in amount but
                ' differing in scale is ignored and the old scale is kept.
                If (Me.ReconciliationBalanceField.Equals(value) <> true) Then
                    Me.ReconciliationBalanceField = value
                    Me.RaisePropertyChanged("ReconciliationBalance")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReconciliationState() As ReconciliationState
            Get
                Return Me.ReconciliationStateField
            End Get
            Set
                ' Compared by value, so the event fires only when the state actually changes.
                If (Me.ReconciliationStateField.Equals(value) <> true) Then
                    Me.ReconciliationStateField = value
                    Me.RaisePropertyChanged("ReconciliationState")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SerializedNotification() As String
            Get
                Return Me.SerializedNotificationField
            End Get
            Set
                ' Identity comparison: the same text arriving in a new String instance, as happens
                ' after each deserialization, counts as a change.
                If (Object.ReferenceEquals(Me.SerializedNotificationField, value) <> true) Then
                    Me.SerializedNotificationField = value
                    Me.RaisePropertyChanged("SerializedNotification")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The event declaration and RaisePropertyChanged are repeated in each class, so each class
        ''' notifies only its own subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Bundles five references to other contract objects. No member here is a value type, so every
    ''' setter uses the identity check, and unset members stay Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CWSTransaction", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS"),  _
     System.SerializableAttribute()>  _
    Public Class CWSTransaction
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationDataField As ApplicationData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MerchantProfileMerchantDataField As MerchantProfileMerchantData
        
        ''' <summary>
        ''' The wire element is named MetaData after the property, not after the TransactionMetaData
        ''' type, because DataMember gives no explicit Name.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MetaDataField As TransactionMetaData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResponseField As Response
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionField As Transaction
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationData() As ApplicationData
            Get
                Return Me.ApplicationDataField
            End Get
            Set
                ' Replacing ApplicationData with a different instance raises the event. Changes
                ' made inside the current instance do not reach listeners of this class.
                If (Object.ReferenceEquals(Me.ApplicationDataField, value) <> true) Then
                    Me.ApplicationDataField = value
                    Me.RaisePropertyChanged("ApplicationData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MerchantProfileMerchantData() As MerchantProfileMerchantData
            Get
                Return Me.MerchantProfileMerchantDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MerchantProfileMerchantDataField, value) <> true) Then
                    Me.MerchantProfileMerchantDataField = value
                    Me.RaisePropertyChanged("MerchantProfileMerchantData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MetaData() As TransactionMetaData
            Get
                Return Me.MetaDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MetaDataField, value) <> true) Then
                    ' Assigning Nothing clears the reference and raises the event only if a value
                    ' was held before.
                    Me.MetaDataField = value
                    Me.RaisePropertyChanged("MetaData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Response() As Response
            Get
                Return Me.ResponseField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ResponseField, value) <> true) Then
                    ' Response and Transaction are stored independently, so nothing here checks
                    ' that a Response belongs to the Transaction it sits beside.
                    Me.ResponseField = value
                    Me.RaisePropertyChanged("Response")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Transaction() As Transaction
            Get
                Return Me.TransactionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TransactionField, value) <> true) Then
                    ' Setting the same Transaction instance again is silent. A structurally equal
                    ' copy still counts as a change.
                    Me.TransactionField = value
                    Me.RaisePropertyChanged("Transaction")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same contract as in the other two classes: the name string must equal a property name of
        ''' this class, and handlers run before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
