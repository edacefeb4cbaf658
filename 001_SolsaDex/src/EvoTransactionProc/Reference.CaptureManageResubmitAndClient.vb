' Defines the XML shapes for capture, account-management and resubmit requests, plus a typed
' client that passes each of its operations straight to a service channel. Each request root
' (Capture, Manage, Resubmit1) carries TransactionId and an Addendum. Each root keeps unrecognised
' XML in ExtensionData and raises PropertyChanged from its own RaisePropertyChanged, which its
' derived payment-specific classes reuse. The KnownType lists on the roots let a parameter
' declared as a root carry a derived instance, so CwsTransactionProcessingClient.Capture can send
' a BankcardCapturePro. Callers fill these objects and pass them to a client method. The client's
' Channel serializes them, sends the message and returns the deserialized Response.
Namespace EvoTransactionProc
    
    ''' <summary>
    ''' Root of the capture request hierarchy. The three KnownType entries let the data contract
    ''' serializer accept StoredValueCapture, BankcardCapture or BankcardCapturePro wherever a
    ''' Capture is declared, as in the Capture, CaptureAll and CaptureSelective parameters. A new
    ''' subclass missing from this list would fail to serialize through those parameters.
    ''' BankcardCapturePro is listed both here and on BankcardCapture, so it resolves from either
    ''' declared type.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Capture", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueCapture)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardCapture)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardCapturePro))>  _
    Public Class Capture
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements the receiver did not recognise, so they survive a read-then-write
        ''' round trip. NonSerialized leaves it out of the formatter ([Serializable]) path; only the
        ''' data contract serializer fills it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter stream that lacks this field still deserialize, leaving
        ''' the field Nothing instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionIdField As String
        
        ''' <summary>
        ''' Same optional rule as TransactionIdField; when the element is absent, Addendum stays
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddendumField As Addendum
        
        ''' <summary>
        ''' Browsable(false) hides the property from designer property grids. Unlike the data
        ''' members, its setter raises no PropertyChanged, so replacing extension data notifies no
        ''' listener.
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
        ''' With no Order set, this member is written before any member that has an explicit Order,
        ''' so TransactionId precedes Addendum on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionId() As String
            Get
                Return Me.TransactionIdField
            End Get
            Set
                ' ReferenceEquals tests identity, not text. Assigning a new string instance with
                ' the same characters still counts as a change: it is stored and the event fires.
                ' Reassigning the same instance, or Nothing over Nothing, raises nothing.
                If (Object.ReferenceEquals(Me.TransactionIdField, value) <> true) Then
                    Me.TransactionIdField = value
                    Me.RaisePropertyChanged("TransactionId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places Addendum after TransactionId within this contract. Derived contracts add
        ''' their own members after both, because base-class members are always written first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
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
        ''' VB backs this event with the hidden PropertyChangedEvent field that RaisePropertyChanged
        ''' reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so StoredValueCapture, BankcardCapture and BankcardCapturePro raise through
        ''' this one event instead of declaring their own. The delegate is copied into a local
        ''' before the test, so a handler detached on another thread between the test and the call
        ''' cannot turn the call into a null invocation.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread after the field already holds
                ' the new value, so a handler that reads the property sees the update.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Stored-value variant that adds only Amount. Its contract sits in its own XML namespace, so
    ''' its Amount element is qualified differently from BankcardCapture's Amount even though the
    ''' names match.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueCapture", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class StoredValueCapture
        Inherits Capture
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return Me.AmountField
            End Get
            Set
                ' Decimal.Equals compares numeric value. Setting 5.00 while 5.0 is held counts as
                ' no change: the field keeps its old scale and no event fires.
                If (Me.AmountField.Equals(value) <> true) Then
                    Me.AmountField = value
                    Me.RaisePropertyChanged("Amount")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Bankcard capture. Its own KnownType for BankcardCapturePro lets a member or parameter typed
    ''' BankcardCapture carry the Pro subclass as well. On the wire its members follow Capture's
    ''' two: Amount, ChargeType, ShipDate, TipAmount. They are alphabetical because none of them
    ''' sets an Order.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BankcardCapture", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardCapturePro))>  _
    Public Class BankcardCapture
        Inherits Capture
        
        ''' <summary>
        ''' Declared separately from StoredValueCapture's AmountField; the two sibling classes share
        ''' no amount storage.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ChargeTypeField As ChargeType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShipDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipAmountField As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return Me.AmountField
            End Get
            Set
                If (Me.AmountField.Equals(value) <> true) Then
                    Me.AmountField = value
                    Me.RaisePropertyChanged("Amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ChargeType() As ChargeType
            Get
                Return Me.ChargeTypeField
            End Get
            Set
                If (Me.ChargeTypeField.Equals(value) <> true) Then
                    Me.ChargeTypeField = value
                    Me.RaisePropertyChanged("ChargeType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember leaves EmitDefaultValue at its default, so an unset ShipDate is still
        ''' written, holding Date.MinValue, rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ShipDate() As Date
            Get
                Return Me.ShipDateField
            End Get
            Set
                ' Date.Equals compares ticks only. A value with the same ticks but a different
                ' Kind, such as local versus UTC, counts as unchanged: it is not stored and raises
                ' no event.
                If (Me.ShipDateField.Equals(value) <> true) Then
                    Me.ShipDateField = value
                    Me.RaisePropertyChanged("ShipDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Kept apart from Amount; nothing here adds the tip to the amount or checks one against
        ''' the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipAmount() As Decimal
            Get
                Return Me.TipAmountField
            End Get
            Set
                If (Me.TipAmountField.Equals(value) <> true) Then
                    Me.TipAmountField = value
                    Me.RaisePropertyChanged("TipAmount")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Extends BankcardCapture with level-2, line-item and shipping data. A full instance
    ''' serializes as TransactionId, Addendum, Amount, ChargeType, ShipDate, TipAmount,
    ''' MultiplePartialCapture, Level2Data, LineItemDetails, ShippingData. Base-class members come
    ''' first; within this class the unordered member comes next, then Orders 1 to 3.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BankcardCapturePro", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BankcardCapturePro
        Inherits BankcardCapture
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MultiplePartialCaptureField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Level2DataField As Level2Data
        
        ''' <summary>
        ''' When the element is absent, this array stays Nothing, which is not the same as an empty
        ''' array; readers of LineItemDetails should allow for Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LineItemDetailsField() As LineItemDetail
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShippingDataField As CustomerInfo
        
        ''' <summary>
        ''' No Order, so within this class it is written ahead of Level2Data (Order 1). An absent
        ''' element leaves it False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property Level2Data() As Level2Data
            Get
                Return Me.Level2DataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Level2DataField, value) <> true) Then
                    Me.Level2DataField = value
                    Me.RaisePropertyChanged("Level2Data")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property LineItemDetails() As LineItemDetail()
            Get
                Return Me.LineItemDetailsField
            End Get
            Set
                ' Only the array reference is compared. Changing elements of the array already
                ' assigned raises no event, yet those edits are still sent, because the same array
                ' is serialized.
                If (Object.ReferenceEquals(Me.LineItemDetailsField, value) <> true) Then
                    Me.LineItemDetailsField = value
                    Me.RaisePropertyChanged("LineItemDetails")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property ShippingData() As CustomerInfo
            Get
                Return Me.ShippingDataField
            End Get
            Set
                ' ShippingData is held by reference. Later edits to the assigned CustomerInfo are
                ' serialized too, but raise no event here.
                If (Object.ReferenceEquals(Me.ShippingDataField, value) <> true) Then
                    Me.ShippingDataField = value
                    Me.RaisePropertyChanged("ShippingData")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Root for account-management requests sent by ManageAccountById. It has the same
    ''' TransactionId, Addendum, ExtensionData and notification shape as Capture, but it is a
    ''' separate class, so a Capture cannot be passed where a Manage is expected. KnownType admits
    ''' StoredValueManage.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Manage", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueManage))>  _
    Public Class Manage
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddendumField As Addendum
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Separate copy of the raiser used by Manage and StoredValueManage; a change to Capture's
        ''' or Resubmit1's raiser does not reach this one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Stored-value management request. After the base members it serializes Amount and
    ''' SourceCardData (no Order, so alphabetical), then CardStatus (2), IsCashOut (3) and
    ''' OperationType (4). No member uses Order 1; only the relative ordering decides element
    ''' positions, so that unused value leaves no gap in the XML.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueManage", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class StoredValueManage
        Inherits Manage
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SourceCardDataField As CardData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardStatusField As CardStatus
        
        ''' <summary>
        ''' A Boolean field defaults to False, so a missing IsCashOut element reads the same as an
        ''' explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsCashOutField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OperationTypeField As OperationType
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return Me.AmountField
            End Get
            Set
                If (Me.AmountField.Equals(value) <> true) Then
                    Me.AmountField = value
                    Me.RaisePropertyChanged("Amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SourceCardData() As CardData
            Get
                Return Me.SourceCardDataField
            End Get
            Set
                ' Identity comparison. Edits made afterwards to the CardData already assigned are
                ' sent with the request, but raise no event.
                If (Object.ReferenceEquals(Me.SourceCardDataField, value) <> true) Then
                    Me.SourceCardDataField = value
                    Me.RaisePropertyChanged("SourceCardData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places CardStatus after Amount and SourceCardData, which have no Order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property CardStatus() As CardStatus
            Get
                Return Me.CardStatusField
            End Get
            Set
                If (Me.CardStatusField.Equals(value) <> true) Then
                    Me.CardStatusField = value
                    Me.RaisePropertyChanged("CardStatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property IsCashOut() As Boolean
            Get
                Return Me.IsCashOutField
            End Get
            Set
                If (Me.IsCashOutField.Equals(value) <> true) Then
                    Me.IsCashOutField = value
                    Me.RaisePropertyChanged("IsCashOut")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property OperationType() As OperationType
            Get
                Return Me.OperationTypeField
            End Get
            Set
                If (Me.OperationTypeField.Equals(value) <> true) Then
                    Me.OperationTypeField = value
                    Me.RaisePropertyChanged("OperationType")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The contract name on the wire is Resubmit, while the VB type is Resubmit1. The XML depends
    ''' only on Name, so renaming the class leaves messages unchanged. KnownType lets the Resubmit
    ''' operation's parameter carry Resubmit3DSecure.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Resubmit", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Resubmit3DSecure))>  _
    Public Class Resubmit1
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResubmitReasonField As ResubmitReason
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CVVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddendumField As Addendum
        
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
        ''' Members are written as TransactionId, ResubmitReason (1), CVV (2), Addendum (3). Here
        ''' Addendum comes last, unlike Capture and Manage, where it directly follows TransactionId.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property ResubmitReason() As ResubmitReason
            Get
                Return Me.ResubmitReasonField
            End Get
            Set
                If (Me.ResubmitReasonField.Equals(value) <> true) Then
                    Me.ResubmitReasonField = value
                    Me.RaisePropertyChanged("ResubmitReason")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property CVV() As String
            Get
                Return Me.CVVField
            End Get
            Set
                ' As with TransactionId, a different string instance with equal text counts as a
                ' change and raises the event.
                If (Object.ReferenceEquals(Me.CVVField, value) <> true) Then
                    Me.CVVField = value
                    Me.RaisePropertyChanged("CVV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raiser for the resubmit hierarchy; Resubmit3DSecure calls it for its own property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' 3-D Secure resubmit adds one string. Its element is written after all four Resubmit1 members
    ''' and is qualified by this class's own XML namespace.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Resubmit3DSecure", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class Resubmit3DSecure
        Inherits Resubmit1
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentAuthorizationResponseField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaymentAuthorizationResponse() As String
            Get
                Return Me.PaymentAuthorizationResponseField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PaymentAuthorizationResponseField, value) <> true) Then
                    Me.PaymentAuthorizationResponseField = value
                    Me.RaisePropertyChanged("PaymentAuthorizationResponse")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapped message with no body members, so the request body is just an empty wrapper element
    ''' named Ping; the default constructor is all a caller needs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ping", WrapperNamespace:="http://schemas.evosnap.com/Ipc.General.WCF.Contracts.Common", IsWrapped:=true)>  _
    Public Class PingRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper message for the ping reply. Its single body member, PingResult, carries the
    ''' PingResponse data object; the two types need different names because they share this
    ''' namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PingResponse", WrapperNamespace:="http://schemas.evosnap.com/Ipc.General.WCF.Contracts.Common", IsWrapped:=true)>  _
    Public Class PingResponse1
        
        ''' <summary>
        ''' A public field rather than a property: message contracts serialize it directly, and
        ''' Order 0 makes it the first and only element inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.evosnap.com/Ipc.General.WCF.Contracts.Common", Order:=0)>  _
        Public PingResult As PingResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter shadows the field, so Me. is what makes this line assign the field instead
        ''' of the parameter to itself.
        ''' </summary>
        Public Sub New(ByVal PingResult As PingResponse)
            MyBase.New
            Me.PingResult = PingResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed client over ClientBase, which owns the channel and its lifetime. Call Close when done
    ''' and Abort after a fault, because a faulted client cannot be reused. Each operation hands its
    ''' arguments unchanged to Channel, which opens on first use; no validation, retry or conversion
    ''' happens here, and service faults surface as exceptions.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CwsTransactionProcessingClient
        Inherits System.ServiceModel.ClientBase(Of SolsaDex.EvoTransactionProc.ICwsTransactionProcessing)
        Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing
        
        ''' <summary>
        ''' With no arguments, ClientBase looks in the application configuration for an endpoint for
        ''' this contract and throws if it finds none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects an endpoint element from configuration by its name, which must match exactly.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration but replaces its address with remoteAddress, which must
        ''' parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from a binding and an address, with no configuration
        ''' file involved.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-contract form that implements the interface member; EditorBrowsable Advanced
        ''' hides it from IntelliSense in favour of the parameterless overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Ping(ByVal request As SolsaDex.EvoTransactionProc.PingRequest) As SolsaDex.EvoTransactionProc.PingResponse1 Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.Ping
            Return MyBase.Channel.Ping(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload. It builds an empty PingRequest, calls through the interface cast
        ''' so the message-contract overload above runs, then unwraps PingResult from the returned
        ''' wrapper.
        ''' </summary>
        Public Function Ping() As SolsaDex.EvoTransactionProc.PingResponse
            Dim inValue As SolsaDex.EvoTransactionProc.PingRequest = New SolsaDex.EvoTransactionProc.PingRequest()
            Dim retVal As SolsaDex.EvoTransactionProc.PingResponse1 = CType(Me,SolsaDex.EvoTransactionProc.ICwsTransactionProcessing).Ping(inValue)
            Return retVal.PingResult
        End Function
        
        ''' <summary>
        ''' sessionToken is forwarded untouched on every call. Nothing here obtains or refreshes it,
        ''' so an expired token shows up only as a fault from the channel.
        ''' </summary>
        Public Function QueryAccount(ByVal sessionToken As String, ByVal transaction As SolsaDex.EvoTransactionProc.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.QueryAccount
            Return MyBase.Channel.QueryAccount(sessionToken, transaction, applicationProfileId, merchantProfileId, workflowId)
        End Function
        
        Public Function Verify(ByVal sessionToken As String, ByVal transaction As SolsaDex.EvoTransactionProc.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.Verify
            Return MyBase.Channel.Verify(sessionToken, transaction, applicationProfileId, merchantProfileId, workflowId)
        End Function
        
        Public Function Authorize(ByVal sessionToken As String, ByVal transaction As SolsaDex.EvoTransactionProc.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.Authorize
            Return MyBase.Channel.Authorize(sessionToken, transaction, applicationProfileId, merchantProfileId, workflowId)
        End Function
        
        ''' <summary>
        ''' Operations that take difference data about an existing transaction, such as Adjust,
        ''' ReturnById, Undo and Capture, pass applicationProfileId but no merchantProfileId.
        ''' </summary>
        Public Function Adjust(ByVal sessionToken As String, ByVal differenceData As SolsaDex.EvoTransactionProc.Adjust, ByVal applicationProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.Adjust
            Return MyBase.Channel.Adjust(sessionToken, differenceData, applicationProfileId, workflowId)
        End Function
        
        Public Function AuthorizeAndCapture(ByVal sessionToken As String, ByVal transaction As SolsaDex.EvoTransactionProc.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.AuthorizeAndCapture
            Return MyBase.Channel.AuthorizeAndCapture(sessionToken, transaction, applicationProfileId, merchantProfileId, workflowId)
        End Function
        
        Public Function ReturnUnlinked(ByVal sessionToken As String, ByVal transaction As SolsaDex.EvoTransactionProc.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.ReturnUnlinked
            Return MyBase.Channel.ReturnUnlinked(sessionToken, transaction, applicationProfileId, merchantProfileId, workflowId)
        End Function
        
        ''' <summary>
        ''' Brackets escape the VB keyword Return for both the method name and the [Return] type;
        ''' the interface operation is still ReturnById.
        ''' </summary>
        Public Function [ReturnById](ByVal sessionToken As String, ByVal differenceData As SolsaDex.EvoTransactionProc.[Return], ByVal applicationProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.ReturnById
            Return MyBase.Channel.[ReturnById](sessionToken, differenceData, applicationProfileId, workflowId)
        End Function
        
        Public Function Undo(ByVal sessionToken As String, ByVal differenceData As SolsaDex.EvoTransactionProc.Undo, ByVal applicationProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.Undo
            Return MyBase.Channel.Undo(sessionToken, differenceData, applicationProfileId, workflowId)
        End Function
        
        ''' <summary>
        ''' differenceData is declared as Capture, so any class in Capture's KnownType list can be
        ''' passed. The serializer records its concrete contract name, so the receiver can rebuild
        ''' the subclass.
        ''' </summary>
        Public Function Capture(ByVal sessionToken As String, ByVal differenceData As SolsaDex.EvoTransactionProc.Capture, ByVal applicationProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.Capture
            Return MyBase.Channel.Capture(sessionToken, differenceData, applicationProfileId, workflowId)
        End Function
        
        ''' <summary>
        ''' Returns an array of Response, unlike Capture's single Response. batchIds and forceClose
        ''' are forwarded as given.
        ''' </summary>
        Public Function CaptureAll(ByVal sessionToken As String, ByVal differenceData() As SolsaDex.EvoTransactionProc.Capture, ByVal batchIds() As String, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String, ByVal forceClose As Boolean) As SolsaDex.EvoTransactionProc.Response() Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.CaptureAll
            Return MyBase.Channel.CaptureAll(sessionToken, differenceData, batchIds, applicationProfileId, merchantProfileId, workflowId, forceClose)
        End Function
        
        ''' <summary>
        ''' Despite its name, this call blocks like the others rather than being a Task or Begin/End
        ''' method, and it returns one Response instead of CaptureAll's array.
        ''' </summary>
        Public Function CaptureAllAsync(ByVal sessionToken As String, ByVal differenceData() As SolsaDex.EvoTransactionProc.Capture, ByVal batchIds() As String, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String, ByVal forceClose As Boolean) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.CaptureAllAsync
            Return MyBase.Channel.CaptureAllAsync(sessionToken, differenceData, batchIds, applicationProfileId, merchantProfileId, workflowId, forceClose)
        End Function
        
        ''' <summary>
        ''' Takes transactionIds and differenceData as two separate arrays that are forwarded
        ''' unchanged, with no length check between them here; the result is an array of Response.
        ''' </summary>
        Public Function CaptureSelective(ByVal sessionToken As String, ByVal transactionIds() As String, ByVal differenceData() As SolsaDex.EvoTransactionProc.Capture, ByVal applicationProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response() Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.CaptureSelective
            Return MyBase.Channel.CaptureSelective(sessionToken, transactionIds, differenceData, applicationProfileId, workflowId)
        End Function
        
        ''' <summary>
        ''' Same blocking pattern as CaptureAllAsync: the same arguments as CaptureSelective, but a
        ''' single Response back.
        ''' </summary>
        Public Function CaptureSelectiveAsync(ByVal sessionToken As String, ByVal transactionIds() As String, ByVal differenceData() As SolsaDex.EvoTransactionProc.Capture, ByVal applicationProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.CaptureSelectiveAsync
            Return MyBase.Channel.CaptureSelectiveAsync(sessionToken, transactionIds, differenceData, applicationProfileId, workflowId)
        End Function
        
        ''' <summary>
        ''' Identifies its target by a bare transactionId string rather than a request object.
        ''' </summary>
        Public Function Acknowledge(ByVal sessionToken As String, ByVal transactionId As String, ByVal applicationProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.Acknowledge
            Return MyBase.Channel.Acknowledge(sessionToken, transactionId, applicationProfileId, workflowId)
        End Function
        
        ''' <summary>
        ''' Of the operations taking a session token, only this one omits applicationProfileId and
        ''' workflowId; it returns an array of Response.
        ''' </summary>
        Public Function RequestTransaction(ByVal sessionToken As String, ByVal merchantProfileId As String, ByVal tenderData As SolsaDex.EvoTransactionProc.TransactionTenderData) As SolsaDex.EvoTransactionProc.Response() Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.RequestTransaction
            Return MyBase.Channel.RequestTransaction(sessionToken, merchantProfileId, tenderData)
        End Function
        
        Public Function ManageAccount(ByVal sessionToken As String, ByVal transaction As SolsaDex.EvoTransactionProc.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.ManageAccount
            Return MyBase.Channel.ManageAccount(sessionToken, transaction, applicationProfileId, merchantProfileId, workflowId)
        End Function
        
        ''' <summary>
        ''' differenceData typed Manage also accepts StoredValueManage through Manage's KnownType
        ''' list.
        ''' </summary>
        Public Function ManageAccountById(ByVal sessionToken As String, ByVal differenceData As SolsaDex.EvoTransactionProc.Manage, ByVal applicationProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.ManageAccountById
            Return MyBase.Channel.ManageAccountById(sessionToken, differenceData, applicationProfileId, workflowId)
        End Function
        
        Public Function Disburse(ByVal sessionToken As String, ByVal transaction As SolsaDex.EvoTransactionProc.Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.Disburse
            Return MyBase.Channel.Disburse(sessionToken, transaction, applicationProfileId, merchantProfileId, workflowId)
        End Function
        
        ''' <summary>
        ''' The parameter is named transaction but typed Resubmit1, so a Resubmit3DSecure can be
        ''' passed in through Resubmit1's KnownType list.
        ''' </summary>
        Public Function Resubmit(ByVal sessionToken As String, ByVal transaction As SolsaDex.EvoTransactionProc.Resubmit1, ByVal applicationProfileId As String, ByVal workflowId As String) As SolsaDex.EvoTransactionProc.Response Implements SolsaDex.EvoTransactionProc.ICwsTransactionProcessing.Resubmit
            Return MyBase.Channel.Resubmit(sessionToken, transaction, applicationProfileId, workflowId)
        End Function
    End Class
End Namespace
