' Defines serializable message types for card transactions: a stored-value transaction record, a
' bankcard transaction record with an extended subclass, and two nested detail objects for
' alternative merchant data and internet session data. Each type is a data contract. The data
' contract serializer writes and reads its members in a set sequence: base-class members come
' first, then unordered members alphabetically, then ordered members by their DataMember Order
' value. Every setter compares the incoming value with the stored one, by reference for strings
' and objects and by Equals for numbers, booleans and enums, and only on a difference stores it
' and raises PropertyChanged. The two transaction record classes reach their notification helper
' through TransactionData. The two detail classes declare their own event and helper, and keep
' unrecognized incoming elements in ExtensionData so a read-modify-write round trip does not drop
' them.
Option Strict On
Option Explicit On


Namespace EvoTransactionProc
    
    ''' <summary>
    ''' Record for a stored-value transaction, extending TransactionData. Serializable combined with
    ''' an OptionalField mark on every field lets binary deserialization accept a stream lacking any
    ''' of these fields, leaving each at its type default. The DataContract Name and Namespace
    ''' strings set the element identity that sender and receiver must agree on: renaming the class
    ''' leaves the wire name unchanged, but editing either string breaks matching with the other
    ''' side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueTransactionData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue")>  _
    Public Class StoredValueTransactionData
        Inherits TransactionData
        
        ''' <summary>
        ''' Backing fields hold the raw values and are meant to be reached only through the
        ''' properties below, because the properties are where change notification happens.
        ''' Assigning a field directly from inside the class stores the value silently, with no
        ''' PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeeIdField As String
        
        ''' <summary>
        ''' Decimal is not nullable, so an unset tip and a tip of zero are both 0 and serialize
        ''' identically; nothing in the record tells them apart.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardRestrictionValueField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntryModeField As SolsaDex.EvoTransactionProc.EntryMode
        
        ''' <summary>
        ''' Defaults to False. When the element is absent from incoming XML the field stays False,
        ''' because data members are not required unless marked so.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UnloadField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardStatusField As SolsaDex.EvoTransactionProc.CardStatus
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OperationTypeField As SolsaDex.EvoTransactionProc.OperationType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrderNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TerminalIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionCodeField As SolsaDex.EvoTransactionProc.TransactionCode
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsCashOutField As Boolean
        
        ''' <summary>
        ''' Members without an Order default to -1 and are written before every ordered member,
        ''' sorted alphabetically among themselves. Here that puts EmployeeId, then TipAmount, ahead
        ''' of CardRestrictionValue at Order 2, and all of them after the inherited TransactionData
        ''' members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EmployeeId() As String
            Get
                Return Me.EmployeeIdField
            End Get
            Set
                ' Strings compare by reference, not by text. Assigning a different String instance
                ' with the same characters still stores it and raises the event. Assigning the
                ' very same instance, or Nothing while the field already holds Nothing, does
                ' nothing.
                If (Object.ReferenceEquals(Me.EmployeeIdField, value) <> true) Then
                    Me.EmployeeIdField = value
                    ' RaisePropertyChanged comes from TransactionData. The literal passed is this
                    ' property's own name; a misspelling here compiles fine but would announce a
                    ' change under the wrong name.
                    Me.RaisePropertyChanged("EmployeeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipAmount() As Decimal
            Get
                Return Me.TipAmountField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. Going from 5.0 to 5.00
                ' therefore counts as no change: the field keeps the old 5.0 and no event fires.
                If (Me.TipAmountField.Equals(value) <> true) Then
                    Me.TipAmountField = value
                    Me.RaisePropertyChanged("TipAmount")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places this after the two unordered members. Explicit Order values keep the
        ''' sequence stable if members are renamed; only members sharing an Order fall back to
        ''' alphabetical order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property CardRestrictionValue() As String
            Get
                Return Me.CardRestrictionValueField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardRestrictionValueField, value) <> true) Then
                    Me.CardRestrictionValueField = value
                    Me.RaisePropertyChanged("CardRestrictionValue")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Enum Equals is true only for the same enum type with the same underlying value, so only
        ''' a different member triggers the update. A freshly created record holds underlying value
        ''' 0 until set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property EntryMode() As SolsaDex.EvoTransactionProc.EntryMode
            Get
                Return Me.EntryModeField
            End Get
            Set
                If (Me.EntryModeField.Equals(value) <> true) Then
                    Me.EntryModeField = value
                    Me.RaisePropertyChanged("EntryMode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Setting False on a new record raises no event, since the field already equals its
        ''' default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property Unload() As Boolean
            Get
                Return Me.UnloadField
            End Get
            Set
                If (Me.UnloadField.Equals(value) <> true) Then
                    Me.UnloadField = value
                    Me.RaisePropertyChanged("Unload")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Compared by underlying enum value; an out-of-range integer converted explicitly to
        ''' CardStatus is stored and serialized without any check here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property CardStatus() As SolsaDex.EvoTransactionProc.CardStatus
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
        
        ''' <summary>
        ''' Same pattern as the enum properties above: an update and notification happen only when
        ''' the new member differs from the stored one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property OperationType() As SolsaDex.EvoTransactionProc.OperationType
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
        
        ''' <summary>
        ''' Accepts any text, including Nothing or an empty string. No length or format check
        ''' happens on assignment, so any such rule has to be applied by the code that fills the
        ''' record.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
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
        
        ''' <summary>
        ''' Reference comparison again: a TerminalId rebuilt from the same characters still counts
        ''' as a change and raises PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property TerminalId() As String
            Get
                Return Me.TerminalIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TerminalIdField, value) <> true) Then
                    Me.TerminalIdField = value
                    Me.RaisePropertyChanged("TerminalId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as TransactionCode, a different enum from the TransactionCode1 used by the
        ''' bankcard record's property of the same name. Under Option Strict, a value from one
        ''' cannot be assigned to the other without an explicit conversion.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property TransactionCode() As SolsaDex.EvoTransactionProc.TransactionCode
            Get
                Return Me.TransactionCodeField
            End Get
            Set
                If (Me.TransactionCodeField.Equals(value) <> true) Then
                    Me.TransactionCodeField = value
                    Me.RaisePropertyChanged("TransactionCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Highest Order in this class, so this is the last element written for a stored-value
        ''' record; a member added with a larger Order would follow it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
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
    End Class
    
    ''' <summary>
    ''' Record for a bankcard transaction, extending TransactionData. The KnownType attribute lets a
    ''' BankcardTransactionDataPro instance travel wherever this type is declared: the serializer
    ''' writes the derived contract name so the receiver rebuilds the subclass. Without the
    ''' attribute, serializing such an instance raises a SerializationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTransactionData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransactionDataPro))>  _
    Public Class BankcardTransactionData
        Inherits TransactionData
        
        ''' <summary>
        ''' Enum backing field; it starts at underlying value 0 and stays there if the element is
        ''' missing on read.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AccountTypeField As SolsaDex.EvoTransactionProc.AccountType
        
        ''' <summary>
        ''' Holds a reference to a nested object, and Nothing means no alternative merchant details.
        ''' The setter stores the reference itself, so later edits made through the caller's
        ''' variable show up in this record.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AlternativeMerchantDataField As SolsaDex.EvoTransactionProc.AlternativeMerchantData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApprovalCodeField As String
        
        ''' <summary>
        ''' Decimal like TipAmount, so zero cash back and unset cash back are indistinguishable.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CashBackAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerPresentField As SolsaDex.EvoTransactionProc.CustomerPresent
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmployeeIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntryModeField As SolsaDex.EvoTransactionProc.EntryMode
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GoodsTypeField As SolsaDex.EvoTransactionProc.GoodsType
        
        ''' <summary>
        ''' Nested object reference, shared with whoever assigned it, as with
        ''' AlternativeMerchantDataField.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InternetTransactionDataField As SolsaDex.EvoTransactionProc.InternetTransactionData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InvoiceNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrderNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SignatureCapturedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TerminalIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BatchAssignmentField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsPartialShipmentField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FeeAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LaneIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartialApprovalCapableField As SolsaDex.EvoTransactionProc.PartialApprovalSupportType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ScoreThresholdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsQuasiCashField As Boolean
        
        ''' <summary>
        ''' Uses the TransactionCode1 enum, not the TransactionCode enum of the stored-value record.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionCodeField As SolsaDex.EvoTransactionProc.TransactionCode1
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Is3DSecureField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardholderAuthenticationEntityField As SolsaDex.EvoTransactionProc.TypeCardholderAuthenticationEntity
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardPresenceField As Boolean
        
        ''' <summary>
        ''' The fourteen members without an Order, AccountType through TipAmount, are written first
        ''' in alphabetical order, and their declaration order here already matches it. Renaming one
        ''' of them can move its element in the XML sequence; the ordered members from
        ''' BatchAssignment on do not carry that risk.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AccountType() As SolsaDex.EvoTransactionProc.AccountType
            Get
                Return Me.AccountTypeField
            End Get
            Set
                If (Me.AccountTypeField.Equals(value) <> true) Then
                    Me.AccountTypeField = value
                    Me.RaisePropertyChanged("AccountType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AlternativeMerchantData() As SolsaDex.EvoTransactionProc.AlternativeMerchantData
            Get
                Return Me.AlternativeMerchantDataField
            End Get
            Set
                ' Compared by reference, so assigning a new AlternativeMerchantData with identical
                ' contents still raises the event. Editing properties of the held object raises
                ' only that object's own PropertyChanged, never this record's.
                If (Object.ReferenceEquals(Me.AlternativeMerchantDataField, value) <> true) Then
                    Me.AlternativeMerchantDataField = value
                    Me.RaisePropertyChanged("AlternativeMerchantData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text with reference comparison; no format or length rule is applied when it is
        ''' set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApprovalCode() As String
            Get
                Return Me.ApprovalCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ApprovalCodeField, value) <> true) Then
                    Me.ApprovalCodeField = value
                    Me.RaisePropertyChanged("ApprovalCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CashBackAmount() As Decimal
            Get
                Return Me.CashBackAmountField
            End Get
            Set
                ' Decimal value equality applies, so changing 10 to 10.00 raises nothing. No sign
                ' or range check is made, and a negative amount is stored as given.
                If (Me.CashBackAmountField.Equals(value) <> true) Then
                    Me.CashBackAmountField = value
                    Me.RaisePropertyChanged("CashBackAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerPresent() As SolsaDex.EvoTransactionProc.CustomerPresent
            Get
                Return Me.CustomerPresentField
            End Get
            Set
                If (Me.CustomerPresentField.Equals(value) <> true) Then
                    Me.CustomerPresentField = value
                    Me.RaisePropertyChanged("CustomerPresent")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EmployeeId() As String
            Get
                Return Me.EmployeeIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmployeeIdField, value) <> true) Then
                    Me.EmployeeIdField = value
                    Me.RaisePropertyChanged("EmployeeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EntryMode() As SolsaDex.EvoTransactionProc.EntryMode
            Get
                Return Me.EntryModeField
            End Get
            Set
                If (Me.EntryModeField.Equals(value) <> true) Then
                    Me.EntryModeField = value
                    Me.RaisePropertyChanged("EntryMode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GoodsType() As SolsaDex.EvoTransactionProc.GoodsType
            Get
                Return Me.GoodsTypeField
            End Get
            Set
                If (Me.GoodsTypeField.Equals(value) <> true) Then
                    Me.GoodsTypeField = value
                    Me.RaisePropertyChanged("GoodsType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InternetTransactionData() As SolsaDex.EvoTransactionProc.InternetTransactionData
            Get
                Return Me.InternetTransactionDataField
            End Get
            Set
                ' Replacing the nested object with a different instance notifies under
                ' InternetTransactionData. Changing IpAddress or SessionId on the held instance
                ' notifies only through that instance's own event.
                If (Object.ReferenceEquals(Me.InternetTransactionDataField, value) <> true) Then
                    Me.InternetTransactionDataField = value
                    Me.RaisePropertyChanged("InternetTransactionData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InvoiceNumber() As String
            Get
                Return Me.InvoiceNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.InvoiceNumberField, value) <> true) Then
                    Me.InvoiceNumberField = value
                    Me.RaisePropertyChanged("InvoiceNumber")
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
        Public Property SignatureCaptured() As Boolean
            Get
                Return Me.SignatureCapturedField
            End Get
            Set
                If (Me.SignatureCapturedField.Equals(value) <> true) Then
                    Me.SignatureCapturedField = value
                    Me.RaisePropertyChanged("SignatureCaptured")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TerminalId() As String
            Get
                Return Me.TerminalIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TerminalIdField, value) <> true) Then
                    Me.TerminalIdField = value
                    Me.RaisePropertyChanged("TerminalId")
                End If
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Ordered members start at 14, after the fourteen unordered ones. Order numbers only set
        ''' relative position, so the absence of values 0 to 13 has no effect on the output.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public Property BatchAssignment() As String
            Get
                Return Me.BatchAssignmentField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BatchAssignmentField, value) <> true) Then
                    Me.BatchAssignmentField = value
                    Me.RaisePropertyChanged("BatchAssignment")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public Property IsPartialShipment() As Boolean
            Get
                Return Me.IsPartialShipmentField
            End Get
            Set
                If (Me.IsPartialShipmentField.Equals(value) <> true) Then
                    Me.IsPartialShipmentField = value
                    Me.RaisePropertyChanged("IsPartialShipment")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal value equality and no range check, as with the other amount properties.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public Property FeeAmount() As Decimal
            Get
                Return Me.FeeAmountField
            End Get
            Set
                If (Me.FeeAmountField.Equals(value) <> true) Then
                    Me.FeeAmountField = value
                    Me.RaisePropertyChanged("FeeAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=17)>  _
        Public Property LaneId() As String
            Get
                Return Me.LaneIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LaneIdField, value) <> true) Then
                    Me.LaneIdField = value
                    Me.RaisePropertyChanged("LaneId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Enum-typed; the event fires only when a different member of PartialApprovalSupportType
        ''' is assigned.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=18)>  _
        Public Property PartialApprovalCapable() As SolsaDex.EvoTransactionProc.PartialApprovalSupportType
            Get
                Return Me.PartialApprovalCapableField
            End Get
            Set
                If (Me.PartialApprovalCapableField.Equals(value) <> true) Then
                    Me.PartialApprovalCapableField = value
                    Me.RaisePropertyChanged("PartialApprovalCapable")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a string, so no numeric parsing or range check happens on assignment, and values
        ''' like "10" and "010" are simply different strings.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=19)>  _
        Public Property ScoreThreshold() As String
            Get
                Return Me.ScoreThresholdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ScoreThresholdField, value) <> true) Then
                    Me.ScoreThresholdField = value
                    Me.RaisePropertyChanged("ScoreThreshold")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=20)>  _
        Public Property IsQuasiCash() As Boolean
            Get
                Return Me.IsQuasiCashField
            End Get
            Set
                If (Me.IsQuasiCashField.Equals(value) <> true) Then
                    Me.IsQuasiCashField = value
                    Me.RaisePropertyChanged("IsQuasiCash")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same property name as the stored-value record's TransactionCode but a different enum
        ''' type. Code handling both record kinds cannot share one variable for the two values
        ''' without conversion.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=21)>  _
        Public Property TransactionCode() As SolsaDex.EvoTransactionProc.TransactionCode1
            Get
                Return Me.TransactionCodeField
            End Get
            Set
                If (Me.TransactionCodeField.Equals(value) <> true) Then
                    Me.TransactionCodeField = value
                    Me.RaisePropertyChanged("TransactionCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)>  _
        Public Property Is3DSecure() As Boolean
            Get
                Return Me.Is3DSecureField
            End Get
            Set
                ' Boolean Equals, so toggling to the same value is a no-op with no notification.
                If (Me.Is3DSecureField.Equals(value) <> true) Then
                    Me.Is3DSecureField = value
                    Me.RaisePropertyChanged("Is3DSecure")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=23)>  _
        Public Property CardholderAuthenticationEntity() As SolsaDex.EvoTransactionProc.TypeCardholderAuthenticationEntity
            Get
                Return Me.CardholderAuthenticationEntityField
            End Get
            Set
                If (Me.CardholderAuthenticationEntityField.Equals(value) <> true) Then
                    Me.CardholderAuthenticationEntityField = value
                    Me.RaisePropertyChanged("CardholderAuthenticationEntity")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Highest Order in this class, so CardPresence is the last bankcard member written; any
        ''' subclass members follow it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=24)>  _
        Public Property CardPresence() As Boolean
            Get
                Return Me.CardPresenceField
            End Get
            Set
                If (Me.CardPresenceField.Equals(value) <> true) Then
                    Me.CardPresenceField = value
                    Me.RaisePropertyChanged("CardPresence")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Extends the bankcard record with five more detail members. On serialization, every inherited
    ''' bankcard member and TransactionData member is written first, then these five under this
    ''' class's own contract namespace. The base class's KnownType attribute is what allows an
    ''' instance of this class to stand in for a plain bankcard record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTransactionDataPro", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro")>  _
    Public Class BankcardTransactionDataPro
        Inherits BankcardTransactionData
        
        ''' <summary>
        ''' Reference to a nested billing object; Nothing means none is sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ManagedBillingField As SolsaDex.EvoTransactionProc.ManagedBilling
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Level2DataField As SolsaDex.EvoTransactionProc.Level2Data
        
        ''' <summary>
        ''' Array of line items. The field holds the caller's array instance directly.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LineItemDetailsField() As SolsaDex.EvoTransactionProc.LineItemDetail
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PINlessDebitDataField As SolsaDex.EvoTransactionProc.PINlessDebitData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IIASDataField As SolsaDex.EvoTransactionProc.IIASData
        
        ''' <summary>
        ''' The only unordered member here, so it precedes Level2Data at Order 1 within this class's
        ''' part of the output.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ManagedBilling() As SolsaDex.EvoTransactionProc.ManagedBilling
            Get
                Return Me.ManagedBillingField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ManagedBillingField, value) <> true) Then
                    Me.ManagedBillingField = value
                    Me.RaisePropertyChanged("ManagedBilling")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property Level2Data() As SolsaDex.EvoTransactionProc.Level2Data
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
        
        ''' <summary>
        ''' Replacing an element in place, or refilling the same array, raises no event because the
        ''' array reference is unchanged. Callers that need notification must assign a new array.
        ''' Nothing and an empty array serialize differently: the first as a nil element, the second
        ''' as an empty list.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property LineItemDetails() As SolsaDex.EvoTransactionProc.LineItemDetail()
            Get
                Return Me.LineItemDetailsField
            End Get
            Set
                ' Reference test on the array, never on its contents, so two arrays with equal
                ' items still count as a change.
                If (Object.ReferenceEquals(Me.LineItemDetailsField, value) <> true) Then
                    Me.LineItemDetailsField = value
                    Me.RaisePropertyChanged("LineItemDetails")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property PINlessDebitData() As SolsaDex.EvoTransactionProc.PINlessDebitData
            Get
                Return Me.PINlessDebitDataField
            End Get
            Set
                ' Nested object reference compared by identity; setting the same instance twice
                ' notifies once.
                If (Object.ReferenceEquals(Me.PINlessDebitDataField, value) <> true) Then
                    Me.PINlessDebitDataField = value
                    Me.RaisePropertyChanged("PINlessDebitData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4, the last member of the extended record.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property IIASData() As SolsaDex.EvoTransactionProc.IIASData
            Get
                Return Me.IIASDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IIASDataField, value) <> true) Then
                    Me.IIASDataField = value
                    Me.RaisePropertyChanged("IIASData")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Standalone nested contract that declares its own change notification instead of inheriting
    ''' it. Implementing IExtensibleDataObject lets elements this class does not recognize survive a
    ''' read-modify-write round trip by way of ExtensionData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AlternativeMerchantData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Class AlternativeMerchantData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from binary serialization. Unknown elements kept from a data contract read are
        ''' therefore lost if the object is binary-serialized and restored.
        ''' </summary>
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerServiceInternetField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerServicePhoneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressField As SolsaDex.EvoTransactionProc.AddressInfo
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MerchantIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SICField As String
        
        ''' <summary>
        ''' Hidden from designer property grids. The data contract serializer fills it on read and
        ''' writes its contents back on write. Unlike the other setters, it stores without comparing
        ''' and raises no PropertyChanged.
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
        ''' First of three unordered members, written alphabetically before Address at Order 3.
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
        
        ''' <summary>
        ''' Phone text is stored as given; no format check is made.
        ''' </summary>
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
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' AddressInfo is held by reference; edits to the shared instance do not raise this
        ''' object's event.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property Address() As SolsaDex.EvoTransactionProc.AddressInfo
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
        ''' Order 4 follows Address; reference comparison as with the other string members.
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
        
        ''' <summary>
        ''' Highest Order here, so SIC is the last element written for this object.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property SIC() As String
            Get
                Return Me.SICField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SICField, value) <> true) Then
                    Me.SICField = value
                    Me.RaisePropertyChanged("SIC")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Event raised by every data member setter in this class after a real change;
        ''' ExtensionData never raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived types can signal their own changes. VB's RaiseEvent does
        ''' nothing when no handler is attached, so setters also work on objects that nobody
        ''' observes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the setter's thread after the new value is already
            ' stored. An exception thrown by a handler escapes the setter with the field already
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Nested contract with two string members and its own notification. Like
    ''' AlternativeMerchantData, it keeps unrecognized incoming elements in ExtensionData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InternetTransactionData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Class InternetTransactionData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Not part of binary serialization, so extension data is dropped when the object goes
        ''' through a binary round trip.
        ''' </summary>
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IpAddressField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SessionIdField As String
        
        ''' <summary>
        ''' No change check and no event, unlike the data members; the serializer sets it directly
        ''' during reads.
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
        ''' Any string is accepted, including Nothing; no address format check is made on
        ''' assignment.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IpAddress() As String
            Get
                Return Me.IpAddressField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IpAddressField, value) <> true) Then
                    Me.IpAddressField = value
                    Me.RaisePropertyChanged("IpAddress")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Reference comparison: assigning an equal but separate string still counts as a change
        ''' and notifies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SessionId() As String
            Get
                Return Me.SessionIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SessionIdField, value) <> true) Then
                    Me.SessionIdField = value
                    Me.RaisePropertyChanged("SessionId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Declared here rather than inherited, because this class derives directly from Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same behaviour as the helper in AlternativeMerchantData: a no-op without handlers, and
        ''' handler exceptions propagate out of the calling setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
