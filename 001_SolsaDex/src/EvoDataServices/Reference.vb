' Defines data contract classes that carry transaction and transaction-family records between this
' program and a remote data service through System.Runtime.Serialization. FamilyDetail groups
' amounts, identifiers and per-transaction TransactionMetaData entries for one family.
' TransactionDetail bundles a CompleteTransaction, a FamilyInformation and an array of
' notifications for a single transaction. Each class keeps its values in private backing fields
' and exposes them as DataMember properties whose setters raise PropertyChanged only when the
' incoming value differs from the stored one. Elements read from the wire that match no member are
' held in ExtensionData, so they are written back out when the same object is serialized again.
' Option Strict Off permits late binding and implicit narrowing conversions throughout the file,
' while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace EvoDataServices
    
    ''' <summary>
    ''' Contract for one transaction family as a whole. DataContractSerializer matches elements by
    ''' both the contract name and the namespace given here, so changing either one means data from
    ''' the service no longer lands in these properties. No member sets an Order, so members are
    ''' written in alphabetical order of their names, which the properties below already follow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FamilyDetail", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS")>  _
    Public Class FamilyDetail
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements the serializer read but could not map to any DataMember, such as members
        ''' added to the contract later. NonSerialized keeps this holder out of binary
        ''' (Serializable) serialization, so only the data contract path round-trips it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization of a stream that lacks this field succeed
        ''' instead of failing; the field then keeps its default, here Nothing. The same attribute
        ''' on each field below serves the same purpose.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BatchIdField As String
        
        ''' <summary>
        ''' Nullable, so a missing capture time stays Nothing and can be told apart from a real
        ''' date; TransactionMetaData.TransactionDateTime, by contrast, falls back to Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaptureDateTimeField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Decimal fields default to 0, so a response without this element cannot be told apart
        ''' from a genuine zero amount.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CapturedAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FamilyIdField As System.Guid
        
        ''' <summary>
        ''' Family-level state, stored independently of the per-transaction TransactionState values
        ''' in the TransactionMetaData entries.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FamilyStateField As TransactionState
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastAuthorizedAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MerchantProfileIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NetAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceKeyField As String
        
        ''' <summary>
        ''' An absent element leaves this field Nothing rather than an empty array, so readers must
        ''' check for Nothing before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionIdsField() As String
        
        ''' <summary>
        ''' Each entry describes one transaction of the family; nothing in this class keeps it
        ''' aligned with TransactionIds, so the two arrays can differ in length and order.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionMetaDataField() As TransactionMetaData
        
        '''<summary>
        '''ExtensionData
        '''</summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' The serializer reads this when writing the object, so data captured at read time
                ' is emitted again unchanged.
                Return Me.extensionDataField
            End Get
            Set
                ' Unlike the other setters, there is no change check and no PropertyChanged, since
                ' this holder only serves the serializer; Browsable(False) keeps it out of
                ' property grids.
                Me.extensionDataField = value
            End Set
        End Property
        
        '''<summary>
        '''BatchId
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BatchId() As String
            Get
                Return Me.BatchIdField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning Nothing over
                ' Nothing does nothing, but assigning a different String instance holding the same
                ' text (for example one built by concatenation) stores it and still raises
                ' PropertyChanged. Every reference-typed setter in this file follows this rule.
                If (Object.ReferenceEquals(Me.BatchIdField, value) <> true) Then
                    Me.BatchIdField = value
                    Me.RaisePropertyChanged("BatchId")
                End If
            End Set
        End Property
        
        '''<summary>
        '''CaptureDateTime
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CaptureDateTime() As System.Nullable(Of Date)
            Get
                Return Me.CaptureDateTimeField
            End Get
            Set
                ' Nullable(Of Date).Equals treats two Nothing values as equal and Nothing versus a
                ' date as different, so clearing an already empty value raises no event, while
                ' setting 10:00 over Nothing does.
                If (Me.CaptureDateTimeField.Equals(value) <> true) Then
                    Me.CaptureDateTimeField = value
                    Me.RaisePropertyChanged("CaptureDateTime")
                End If
            End Set
        End Property
        
        '''<summary>
        '''CapturedAmount
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CapturedAmount() As Decimal
            Get
                Return Me.CapturedAmountField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale, so assigning 5.00 over
                ' a stored 5.0 keeps 5.0 with its original scale and raises no event; code that
                ' depends on the stored scale cannot use this setter to change it.
                If (Me.CapturedAmountField.Equals(value) <> true) Then
                    Me.CapturedAmountField = value
                    Me.RaisePropertyChanged("CapturedAmount")
                End If
            End Set
        End Property
        
        '''<summary>
        '''CustomerId
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerId() As String
            Get
                Return Me.CustomerIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CustomerIdField, value) <> true) Then
                    Me.CustomerIdField = value
                    Me.RaisePropertyChanged("CustomerId")
                End If
            End Set
        End Property
        
        '''<summary>
        '''FamilyId
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FamilyId() As System.Guid
            Get
                Return Me.FamilyIdField
            End Get
            Set
                ' Guid is compared by value, so reassigning the same identifier from a freshly
                ' parsed Guid raises nothing.
                If (Me.FamilyIdField.Equals(value) <> true) Then
                    Me.FamilyIdField = value
                    Me.RaisePropertyChanged("FamilyId")
                End If
            End Set
        End Property
        
        '''<summary>
        '''FamilyState
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FamilyState() As TransactionState
            Get
                Return Me.FamilyStateField
            End Get
            Set
                ' Only a TransactionState value that Equals reports as different counts as a
                ' change; assigning the current state again is silent.
                If (Me.FamilyStateField.Equals(value) <> true) Then
                    Me.FamilyStateField = value
                    Me.RaisePropertyChanged("FamilyState")
                End If
            End Set
        End Property
        
        '''<summary>
        '''LastAuthorizedAmount
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastAuthorizedAmount() As Decimal
            Get
                Return Me.LastAuthorizedAmountField
            End Get
            Set
                ' LastAuthorizedAmount, CapturedAmount and NetAmount are independent Decimals;
                ' nothing here derives one from another or checks them against each other.
                If (Me.LastAuthorizedAmountField.Equals(value) <> true) Then
                    Me.LastAuthorizedAmountField = value
                    Me.RaisePropertyChanged("LastAuthorizedAmount")
                End If
            End Set
        End Property
        
        '''<summary>
        '''MerchantProfileId
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MerchantProfileId() As String
            Get
                Return Me.MerchantProfileIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MerchantProfileIdField, value) <> true) Then
                    Me.MerchantProfileIdField = value
                    Me.RaisePropertyChanged("MerchantProfileId")
                End If
            End Set
        End Property
        
        '''<summary>
        '''NetAmount
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NetAmount() As Decimal
            Get
                Return Me.NetAmountField
            End Get
            Set
                If (Me.NetAmountField.Equals(value) <> true) Then
                    Me.NetAmountField = value
                    Me.RaisePropertyChanged("NetAmount")
                End If
            End Set
        End Property
        
        '''<summary>
        '''ServiceKey
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceKey() As String
            Get
                Return Me.ServiceKeyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceKeyField, value) <> true) Then
                    Me.ServiceKeyField = value
                    Me.RaisePropertyChanged("ServiceKey")
                End If
            End Set
        End Property
        
        '''<summary>
        '''TransactionIds
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionIds() As String()
            Get
                Return Me.TransactionIdsField
            End Get
            Set
                ' The array is compared by reference. Writing into an element of the array
                ' returned by the getter changes the data without any PropertyChanged. Only
                ' assigning a different array object raises the event, and it does so even when
                ' the new array's contents are identical.
                If (Object.ReferenceEquals(Me.TransactionIdsField, value) <> true) Then
                    Me.TransactionIdsField = value
                    Me.RaisePropertyChanged("TransactionIds")
                End If
            End Set
        End Property
        
        '''<summary>
        '''TransactionMetaData
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionMetaData() As TransactionMetaData()
            Get
                ' The getter hands out the stored array itself, so callers share it with this
                ' object.
                Return Me.TransactionMetaDataField
            End Get
            Set
                ' As with TransactionIds, listeners hear about a change only when a new array
                ' instance is assigned.
                If (Object.ReferenceEquals(Me.TransactionMetaDataField, value) <> true) Then
                    Me.TransactionMetaDataField = value
                    Me.RaisePropertyChanged("TransactionMetaData")
                End If
            End Set
        End Property
        
        '''<summary>
        '''Property Changed Event
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises this object's PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property that has a new value.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent runs every attached handler synchronously on the thread that called the
            ' setter, after the field has already been updated, so handlers read the new value.
            ' With no handlers attached it does nothing. An exception thrown by a handler
            ' propagates out of the setter, with the new value already stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Contract for one transaction inside a family, reached through
    ''' FamilyDetail.TransactionMetaData. It uses the same change-notification and extension-data
    ''' pattern as FamilyDetail, under the same contract namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionMetaData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS")>  _
    Public Class TransactionMetaData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unmapped elements of a TransactionMetaData element land here; each entry of a
        ''' FamilyDetail array keeps its own holder.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MaskedPANField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SequenceNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionClassTypePairField As TransactionClassTypePair
        
        ''' <summary>
        ''' A plain Date rather than Nullable, so a missing timestamp reads as Date.MinValue instead
        ''' of Nothing; callers that need to detect absence must compare against that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionDateTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionStateField As TransactionState
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WorkflowIdField As String
        
        '''<summary>
        '''ExtensionData
        '''</summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        '''<summary>
        '''Amount
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return Me.AmountField
            End Get
            Set
                ' Uses the same scale-insensitive Decimal comparison as
                ' FamilyDetail.CapturedAmount, so assigning 12.50 over a stored 12.5 is ignored.
                If (Me.AmountField.Equals(value) <> true) Then
                    Me.AmountField = value
                    Me.RaisePropertyChanged("Amount")
                End If
            End Set
        End Property
        
        '''<summary>
        '''CardType
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardType() As String
            Get
                Return Me.CardTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardTypeField, value) <> true) Then
                    Me.CardTypeField = value
                    Me.RaisePropertyChanged("CardType")
                End If
            End Set
        End Property
        
        '''<summary>
        '''MaskedPAN
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MaskedPAN() As String
            Get
                Return Me.MaskedPANField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MaskedPANField, value) <> true) Then
                    Me.MaskedPANField = value
                    Me.RaisePropertyChanged("MaskedPAN")
                End If
            End Set
        End Property
        
        '''<summary>
        '''SequenceNumber
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.SequenceNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SequenceNumberField, value) <> true) Then
                    Me.SequenceNumberField = value
                    Me.RaisePropertyChanged("SequenceNumber")
                End If
            End Set
        End Property
        
        '''<summary>
        '''ServiceId
        '''</summary>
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
        
        '''<summary>
        '''TransactionClassTypePair
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionClassTypePair() As TransactionClassTypePair
            Get
                Return Me.TransactionClassTypePairField
            End Get
            Set
                ' Change is detected by reference identity only, so mutating the object returned
                ' by the getter is invisible to PropertyChanged listeners.
                If (Object.ReferenceEquals(Me.TransactionClassTypePairField, value) <> true) Then
                    Me.TransactionClassTypePairField = value
                    Me.RaisePropertyChanged("TransactionClassTypePair")
                End If
            End Set
        End Property
        
        '''<summary>
        '''TransactionDateTime
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionDateTime() As Date
            Get
                Return Me.TransactionDateTimeField
            End Get
            Set
                ' DateTime.Equals compares ticks and ignores Kind. Replacing a local 10:00 with a
                ' UTC 10:00 of the same ticks therefore keeps the old value and its Kind and
                ' raises no event, even though the two stand for different instants.
                If (Me.TransactionDateTimeField.Equals(value) <> true) Then
                    Me.TransactionDateTimeField = value
                    Me.RaisePropertyChanged("TransactionDateTime")
                End If
            End Set
        End Property
        
        '''<summary>
        '''TransactionId
        '''</summary>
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
        
        '''<summary>
        '''TransactionState
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionState() As TransactionState
            Get
                Return Me.TransactionStateField
            End Get
            Set
                ' This per-transaction state is kept separately from the family-level FamilyState
                ' in FamilyDetail and FamilyInformation; nothing here keeps the two in step.
                If (Me.TransactionStateField.Equals(value) <> true) Then
                    Me.TransactionStateField = value
                    Me.RaisePropertyChanged("TransactionState")
                End If
            End Set
        End Property
        
        '''<summary>
        '''WorkflowId
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property WorkflowId() As String
            Get
                Return Me.WorkflowIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.WorkflowIdField, value) <> true) Then
                    Me.WorkflowIdField = value
                    Me.RaisePropertyChanged("WorkflowId")
                End If
            End Set
        End Property
        
        '''<summary>
        '''Property Changed Event
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises this object's PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property that has a new value.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each class has its own event and helper, so a listener on a FamilyDetail hears
            ' nothing when one of its TransactionMetaData entries changes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Contract for the full detail of one transaction: the transaction itself, its family context,
    ''' general information and notifications. It only aggregates other contracts; every member is a
    ''' reference, so any of them may be Nothing when the service omits it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionDetail", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS")>  _
    Public Class TransactionDetail
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds unmapped elements of this wrapper only; unknown data inside the nested objects
        ''' stays in those objects' own ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompleteTransactionField As CompleteTransaction
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FamilyInformationField As FamilyInformation
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionInformationField As TransactionInformation
        
        ''' <summary>
        ''' As with the other array members, these entries are shared with callers, and a
        ''' replacement array is needed to raise PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionNotificationsField() As TransactionNotification
        
        '''<summary>
        '''ExtensionData
        '''</summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        '''<summary>
        '''CompleteTransaction
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CompleteTransaction() As CompleteTransaction
            Get
                Return Me.CompleteTransactionField
            End Get
            Set
                ' Replacing the nested CompleteTransaction raises PropertyChanged here, but
                ' changes made inside it are raised only on the nested object's own event.
                If (Object.ReferenceEquals(Me.CompleteTransactionField, value) <> true) Then
                    Me.CompleteTransactionField = value
                    Me.RaisePropertyChanged("CompleteTransaction")
                End If
            End Set
        End Property
        
        '''<summary>
        '''FamilyInformation
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FamilyInformation() As FamilyInformation
            Get
                Return Me.FamilyInformationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FamilyInformationField, value) <> true) Then
                    Me.FamilyInformationField = value
                    Me.RaisePropertyChanged("FamilyInformation")
                End If
            End Set
        End Property
        
        '''<summary>
        '''TransactionInformation
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionInformation() As TransactionInformation
            Get
                Return Me.TransactionInformationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TransactionInformationField, value) <> true) Then
                    Me.TransactionInformationField = value
                    Me.RaisePropertyChanged("TransactionInformation")
                End If
            End Set
        End Property
        
        '''<summary>
        '''TransactionNotifications
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionNotifications() As TransactionNotification()
            Get
                Return Me.TransactionNotificationsField
            End Get
            Set
                ' Setting Nothing when the field is already Nothing is silent; setting Nothing
                ' over an existing array raises the event.
                If (Object.ReferenceEquals(Me.TransactionNotificationsField, value) <> true) Then
                    Me.TransactionNotificationsField = value
                    Me.RaisePropertyChanged("TransactionNotifications")
                End If
            End Set
        End Property
        
        '''<summary>
        '''Property Changed Event
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises this object's PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property that has a new value.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Protected, so a derived class can raise the event for its own properties with this
            ' object as sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Represents the complete transaction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CompleteTransaction", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS")>  _
    Public Class CompleteTransaction
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Extension data for this object only; together with the holder on TransactionDetail,
        ''' unknown content survives a round trip at both levels.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds the transaction as a typed object, while SerializedTransactionField holds it as
        ''' text. The setters treat the two independently and never update one from the other, so
        ''' they can disagree.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CWSTransactionField As CWSTransaction
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SerializedTransactionField As String
        
        '''<summary>
        '''ExtensionData
        '''</summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        '''<summary>
        '''CWSTransaction
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CWSTransaction() As CWSTransaction
            Get
                Return Me.CWSTransactionField
            End Get
            Set
                ' Assigning the same CWSTransaction instance again is silent; a different instance
                ' raises the event even if its contents match.
                If (Object.ReferenceEquals(Me.CWSTransactionField, value) <> true) Then
                    Me.CWSTransactionField = value
                    Me.RaisePropertyChanged("CWSTransaction")
                End If
            End Set
        End Property
        
        '''<summary>
        '''SerializedTransaction
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SerializedTransaction() As String
            Get
                Return Me.SerializedTransactionField
            End Get
            Set
                ' Because the comparison is by reference, assigning a freshly read copy of an
                ' identical serialized string raises PropertyChanged even though the text is
                ' unchanged.
                If (Object.ReferenceEquals(Me.SerializedTransactionField, value) <> true) Then
                    Me.SerializedTransactionField = value
                    Me.RaisePropertyChanged("SerializedTransaction")
                End If
            End Set
        End Property
        
        '''<summary>
        '''Property Changed Event
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises this object's PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property that has a new value.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event reports only that the property name changed; handlers that need the new
            ' text must read SerializedTransaction themselves.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Summary of the family a transaction belongs to, as carried inside TransactionDetail. It
    ''' overlaps FamilyDetail in FamilyId, FamilyState and NetAmount, but it is a separate type, and
    ''' nothing here copies values between the two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FamilyInformation", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS")>  _
    Public Class FamilyInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FamilyIdField As System.Guid
        
        ''' <summary>
        ''' Both counters are plain Integers with no check that FamilySequenceNumber stays within
        ''' FamilySequenceCount; a missing element leaves 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FamilySequenceCountField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FamilySequenceNumberField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FamilyStateField As TransactionState
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NetAmountField As Decimal
        
        '''<summary>
        '''ExtensionData
        '''</summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        '''<summary>
        '''FamilyId
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FamilyId() As System.Guid
            Get
                Return Me.FamilyIdField
            End Get
            Set
                If (Me.FamilyIdField.Equals(value) <> true) Then
                    Me.FamilyIdField = value
                    Me.RaisePropertyChanged("FamilyId")
                End If
            End Set
        End Property
        
        '''<summary>
        '''FamilySequenceCount
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FamilySequenceCount() As Integer
            Get
                Return Me.FamilySequenceCountField
            End Get
            Set
                ' Integer.Equals compares values, so setting 3 when the count is already 3 does
                ' nothing.
                If (Me.FamilySequenceCountField.Equals(value) <> true) Then
                    Me.FamilySequenceCountField = value
                    Me.RaisePropertyChanged("FamilySequenceCount")
                End If
            End Set
        End Property
        
        '''<summary>
        '''FamilySequenceNumber
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FamilySequenceNumber() As Integer
            Get
                Return Me.FamilySequenceNumberField
            End Get
            Set
                If (Me.FamilySequenceNumberField.Equals(value) <> true) Then
                    Me.FamilySequenceNumberField = value
                    Me.RaisePropertyChanged("FamilySequenceNumber")
                End If
            End Set
        End Property
        
        '''<summary>
        '''FamilyState
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FamilyState() As TransactionState
            Get
                Return Me.FamilyStateField
            End Get
            Set
                ' Compared by value like the same-named property on FamilyDetail; the two copies
                ' are never synchronised.
                If (Me.FamilyStateField.Equals(value) <> true) Then
                    Me.FamilyStateField = value
                    Me.RaisePropertyChanged("FamilyState")
                End If
            End Set
        End Property
        
        '''<summary>
        '''NetAmount
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NetAmount() As Decimal
            Get
                Return Me.NetAmountField
            End Get
            Set
                ' NetAmount is compared by numeric value, so replacing 0 with 0.00 keeps the old
                ' value and raises no event.
                If (Me.NetAmountField.Equals(value) <> true) Then
                    Me.NetAmountField = value
                    Me.RaisePropertyChanged("NetAmount")
                End If
            End Set
        End Property
        
        '''<summary>
        '''Property Changed Event
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises this object's PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property that has a new value.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call builds a fresh PropertyChangedEventArgs, so listeners identify the
            ' property only by the name string passed in; it must match the property name exactly
            ' for data binding to pick up the change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
