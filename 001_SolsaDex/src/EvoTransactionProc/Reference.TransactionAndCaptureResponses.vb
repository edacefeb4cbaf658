Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace EvoTransactionProc
    
    ''' <summary>
    ''' Reply to an electronic check payment. None of its members sets an Order, so the serializer
    ''' writes them after any base class members and in alphabetical order: ACHCapable, Amount,
    ''' ApprovalCode, ModifiedAccountNumber, ModifiedRoutingNumber, PaymentAccountDataToken,
    ''' ReturnInformation, SubmitDate. The contract name and namespace must match the service's
    ''' schema exactly. If they don't, incoming elements are not bound and every member keeps its
    ''' default. DebuggerStepThrough makes the debugger step over these accessors. GeneratedCode
    ''' marks the file as tool output, so hand edits are lost when the service reference is
    ''' regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicCheckingTransactionResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking")>  _
    Public Class ElectronicCheckingTransactionResponse
        Inherits Response
        
        ''' <summary>
        ''' OptionalField lets formatter serialization accept a stream that lacks this field and
        ''' leave it at its default instead of failing. DataContract serialization ignores it and
        ''' works on the DataMember properties below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ACHCapableField As Boolean
        
        ''' <summary>
        ''' Decimal cannot be Nothing. When the reply omits Amount, this reads 0, which cannot be
        ''' told apart from a real zero amount.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        ''' <summary>
        ''' ApprovalCode reads Nothing, not text, when the reply leaves it out. Callers must test
        ''' for Nothing before using this or any other String member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApprovalCodeField As String
        
        ''' <summary>
        ''' ModifiedAccountNumber and ModifiedRoutingNumber are kept exactly as the service sends
        ''' them. Nothing in this class compares them with the numbers a request carried.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ModifiedAccountNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ModifiedRoutingNumberField As String
        
        ''' <summary>
        ''' The token is held as an opaque String. This class neither parses nor checks its format.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentAccountDataTokenField As String
        
        ''' <summary>
        ''' The nested ReturnInformation object is built by the serializer. When the reply has no
        ''' such element the field stays Nothing, so reach its members only after a Nothing check.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReturnInformationField As ReturnInformation
        
        ''' <summary>
        ''' When the reply omits SubmitDate, this stays at Date.MinValue rather than Nothing, so
        ''' check for that value before treating it as a real date.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SubmitDateField As Date
        
        ''' <summary>
        ''' No DataMember sets IsRequired, so a reply that leaves out any element still
        ''' deserializes. An omitted ACHCapable reads False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ACHCapable() As Boolean
            Get
                Return Me.ACHCapableField
            End Get
            Set
                ' Value-typed members are compared with Equals. Assigning the value already held
                ' raises no change notification. RaisePropertyChanged is not declared here, so it
                ' comes from a base class.
                If (Me.ACHCapableField.Equals(value) <> true) Then
                    ' The field is written before RaisePropertyChanged runs, so a handler that
                    ' reads ACHCapable during the notification already sees the new value.
                    ' Swapping these two lines would show listeners the old one.
                    Me.ACHCapableField = value
                    ' The string passed here is the only thing tying the notification to this
                    ' property, so it must match the property name exactly. If the property is
                    ' renamed and this literal is not, listeners are told about a name that no
                    ' longer exists.
                    Me.RaisePropertyChanged("ACHCapable")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return Me.AmountField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. If the field holds 1.0
                ' and 1.00 is assigned, the two count as equal, nothing is raised, and the field
                ' keeps 1.0 with its single decimal place.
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
                ' Strings are compared by reference, not by text. A different string instance with
                ' the same characters still counts as a change and raises the notification.
                ' Assigning Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.ApprovalCodeField, value) <> true) Then
                    ' As in every String setter here, the new reference replaces the old one
                    ' before the notification, even when only the instance differs and the text is
                    ' the same.
                    Me.ApprovalCodeField = value
                    Me.RaisePropertyChanged("ApprovalCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ModifiedAccountNumber() As String
            Get
                Return Me.ModifiedAccountNumberField
            End Get
            Set
                ' Assigning an empty String over Nothing counts as a change, because the two
                ' references differ. Assigning Nothing over a held string counts as a change too.
                If (Object.ReferenceEquals(Me.ModifiedAccountNumberField, value) <> true) Then
                    Me.ModifiedAccountNumberField = value
                    Me.RaisePropertyChanged("ModifiedAccountNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ModifiedRoutingNumber() As String
            Get
                Return Me.ModifiedRoutingNumberField
            End Get
            Set
                ' The routing number follows the same reference test as the account number.
                ' Setting one never touches or notifies the other.
                If (Object.ReferenceEquals(Me.ModifiedRoutingNumberField, value) <> true) Then
                    Me.ModifiedRoutingNumberField = value
                    Me.RaisePropertyChanged("ModifiedRoutingNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaymentAccountDataToken() As String
            Get
                Return Me.PaymentAccountDataTokenField
            End Get
            Set
                ' A token replaced here is not checked against AccountNumber-style fields or any
                ' other member. Each String member changes and notifies on its own.
                If (Object.ReferenceEquals(Me.PaymentAccountDataTokenField, value) <> true) Then
                    Me.PaymentAccountDataTokenField = value
                    Me.RaisePropertyChanged("PaymentAccountDataToken")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReturnInformation() As ReturnInformation
            Get
                Return Me.ReturnInformationField
            End Get
            Set
                ' Only replacing the ReturnInformation instance raises a notification. Changing
                ' members of the object already held raises nothing for this property.
                If (Object.ReferenceEquals(Me.ReturnInformationField, value) <> true) Then
                    ' Assigning Nothing over a held ReturnInformation counts as a change and
                    ' raises the notification. After that the getter returns Nothing.
                    Me.ReturnInformationField = value
                    Me.RaisePropertyChanged("ReturnInformation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SubmitDate() As Date
            Get
                ' The getter returns the stored Date as it is, with whatever Kind the serializer
                ' or the last setter gave it. No conversion to local or universal time happens
                ' here.
                Return Me.SubmitDateField
            End Get
            Set
                ' DateTime.Equals compares ticks only and ignores Kind. A value with equal ticks
                ' but a different Kind, say Utc instead of Local, counts as equal, raises nothing,
                ' and the field keeps its old Kind.
                If (Me.SubmitDateField.Equals(value) <> true) Then
                    Me.SubmitDateField = value
                    Me.RaisePropertyChanged("SubmitDate")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to an electronic check capture. It carries only SummaryData on top of the base
    ''' Response members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicCheckingCaptureResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking")>  _
    Public Class ElectronicCheckingCaptureResponse
        Inherits Response
        
        ''' <summary>
        ''' SummaryData is the class's only own state. It reads Nothing when the capture reply omits
        ''' it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SummaryDataField As SummaryData
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SummaryData() As SummaryData
            Get
                Return Me.SummaryDataField
            End Get
            Set
                ' Only a different instance triggers the notification. Two separate SummaryData
                ' objects with identical contents still count as a change.
                If (Object.ReferenceEquals(Me.SummaryDataField, value) <> true) Then
                    Me.SummaryDataField = value
                    Me.RaisePropertyChanged("SummaryData")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a stored-value card payment. The two members without an Order are written first,
    ''' alphabetically (Amount, FeeAmount). ApprovalCode through Expire follow in ascending Order, 2
    ''' to 15. DataContract deserialization expects this sequence. An element that arrives out of
    ''' place is skipped and its member keeps its default, so changing an Order or renaming a
    ''' property changes what is read without raising an error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueTransactionResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue")>  _
    Public Class StoredValueTransactionResponse
        Inherits Response
        
        ''' <summary>
        ''' All Decimal amounts in this class read 0 when the reply omits them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        ''' <summary>
        ''' FeeAmount is kept apart from Amount. Nothing in this class adds, subtracts or compares
        ''' the two.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FeeAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApprovalCodeField As String
        
        ''' <summary>
        ''' CVResult is compared with Equals in its setter. A reply that omits the element leaves
        ''' the field at its type default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CVResultField As CVResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CashBackAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LockAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NewBalanceField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreviousBalanceField As Decimal
        
        ''' <summary>
        ''' CardStatus is compared with Equals in its setter. When the element is absent it holds
        ''' its type default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardStatusField As CardStatus
        
        ''' <summary>
        ''' The account number is stored as sent. This class applies no masking or formatting to it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AccountNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CVDataField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardRestrictionValueField As String
        
        ''' <summary>
        ''' The token here is a separate field from the one in the electronic check reply. The two
        ''' classes share no state.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentAccountDataTokenField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MaskedPANField As String
        
        ''' <summary>
        ''' OrderId is plain text, and nothing here checks it against any other member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrderIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExpireField As String
        
        ''' <summary>
        ''' The element name is the property name, because no Name is given. Renaming the property
        ''' changes the expected element and silently drops the value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return Me.AmountField
            End Get
            Set
                ' The comparison is by numeric value. Assigning 0 to an Amount that was omitted,
                ' and so already reads 0, raises nothing. A listener therefore cannot tell an
                ' explicit zero from the default.
                If (Me.AmountField.Equals(value) <> true) Then
                    Me.AmountField = value
                    Me.RaisePropertyChanged("Amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FeeAmount() As Decimal
            Get
                Return Me.FeeAmountField
            End Get
            Set
                ' FeeAmount follows the same value comparison. Holding 2.5 and assigning 2.50
                ' raises nothing and keeps the stored 2.5.
                If (Me.FeeAmountField.Equals(value) <> true) Then
                    Me.FeeAmountField = value
                    Me.RaisePropertyChanged("FeeAmount")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order values need not start at 0 or be contiguous. Only their relative order matters,
        ''' and members without an Order always come before the ones with one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property ApprovalCode() As String
            Get
                Return Me.ApprovalCodeField
            End Get
            Set
                ' The reference test means a reply re-read into the same object raises the
                ' notification again, because the serializer builds a new String instance even for
                ' unchanged text.
                If (Object.ReferenceEquals(Me.ApprovalCodeField, value) <> true) Then
                    Me.ApprovalCodeField = value
                    Me.RaisePropertyChanged("ApprovalCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property CVResult() As CVResult
            Get
                Return Me.CVResultField
            End Get
            Set
                ' CVResult is compared with Equals, so repeating the same value raises no
                ' notification.
                If (Me.CVResultField.Equals(value) <> true) Then
                    Me.CVResultField = value
                    Me.RaisePropertyChanged("CVResult")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property CashBackAmount() As Decimal
            Get
                Return Me.CashBackAmountField
            End Get
            Set
                ' CashBackAmount is stored on its own. Setting it does not alter Amount or either
                ' balance.
                If (Me.CashBackAmountField.Equals(value) <> true) Then
                    Me.CashBackAmountField = value
                    Me.RaisePropertyChanged("CashBackAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property LockAmount() As Decimal
            Get
                Return Me.LockAmountField
            End Get
            Set
                ' LockAmount only records what was set or received. No arithmetic with the
                ' balances is done here.
                If (Me.LockAmountField.Equals(value) <> true) Then
                    Me.LockAmountField = value
                    Me.RaisePropertyChanged("LockAmount")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' NewBalance and PreviousBalance are only stored. Nothing here checks them against Amount,
        ''' FeeAmount or LockAmount.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property NewBalance() As Decimal
            Get
                Return Me.NewBalanceField
            End Get
            Set
                ' Holding 25.50 and assigning 25.5 is treated as no change, so the field keeps the
                ' two-decimal form 25.50.
                If (Me.NewBalanceField.Equals(value) <> true) Then
                    Me.NewBalanceField = value
                    Me.RaisePropertyChanged("NewBalance")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property PreviousBalance() As Decimal
            Get
                Return Me.PreviousBalanceField
            End Get
            Set
                ' PreviousBalance changes independently of NewBalance. Setting one never raises a
                ' notification for the other.
                If (Me.PreviousBalanceField.Equals(value) <> true) Then
                    Me.PreviousBalanceField = value
                    Me.RaisePropertyChanged("PreviousBalance")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property CardStatus() As CardStatus
            Get
                Return Me.CardStatusField
            End Get
            Set
                ' Because Equals decides, assigning the status already held leaves listeners
                ' unaware that the setter ran.
                If (Me.CardStatusField.Equals(value) <> true) Then
                    Me.CardStatusField = value
                    Me.RaisePropertyChanged("CardStatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property AccountNumber() As String
            Get
                Return Me.AccountNumberField
            End Get
            Set
                ' AccountNumber changes only when a different String instance is assigned, and
                ' each change raises exactly one notification.
                If (Object.ReferenceEquals(Me.AccountNumberField, value) <> true) Then
                    Me.AccountNumberField = value
                    Me.RaisePropertyChanged("AccountNumber")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' CVData is held as received in a plain String field, and the field is carried by both
        ''' DataContract and formatter serialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property CVData() As String
            Get
                Return Me.CVDataField
            End Get
            Set
                ' Any new instance, including one with the same characters, replaces the held
                ' CVData and raises the notification.
                If (Object.ReferenceEquals(Me.CVDataField, value) <> true) Then
                    Me.CVDataField = value
                    Me.RaisePropertyChanged("CVData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Property CardRestrictionValue() As String
            Get
                Return Me.CardRestrictionValueField
            End Get
            Set
                ' CardRestrictionValue is carried as text. Its meaning is not interpreted anywhere
                ' in this class.
                If (Object.ReferenceEquals(Me.CardRestrictionValueField, value) <> true) Then
                    Me.CardRestrictionValueField = value
                    Me.RaisePropertyChanged("CardRestrictionValue")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public Property MaskedPAN() As String
            Get
                Return Me.MaskedPANField
            End Get
            Set
                ' MaskedPAN is stored exactly as received. Nothing here masks, unmasks or checks
                ' it.
                If (Object.ReferenceEquals(Me.MaskedPANField, value) <> true) Then
                    Me.MaskedPANField = value
                    Me.RaisePropertyChanged("MaskedPAN")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public Property OrderId() As String
            Get
                Return Me.OrderIdField
            End Get
            Set
                ' The OrderId element is expected at position 14 of the ordered group, after
                ' MaskedPAN (13) and before Expire (15).
                If (Object.ReferenceEquals(Me.OrderIdField, value) <> true) Then
                    Me.OrderIdField = value
                    Me.RaisePropertyChanged("OrderId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Expire is kept as the service's raw text. It is not parsed into a date here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public Property Expire() As String
            Get
                Return Me.ExpireField
            End Get
            Set
                ' Expire is compared by reference, so two separately built strings with the same
                ' text still count as different values.
                If (Object.ReferenceEquals(Me.ExpireField, value) <> true) Then
                    Me.ExpireField = value
                    Me.RaisePropertyChanged("Expire")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a stored-value capture. Its members have no Order, so BatchId comes before
    ''' SummaryData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueCaptureResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue")>  _
    Public Class StoredValueCaptureResponse
        Inherits Response
        
        ''' <summary>
        ''' BatchId is written before SummaryData because both lack an Order and B sorts before S.
        ''' It reads Nothing when absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BatchIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SummaryDataField As SummaryData
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BatchId() As String
            Get
                Return Me.BatchIdField
            End Get
            Set
                ' A new BatchId instance raises its own notification. SummaryData is not affected.
                If (Object.ReferenceEquals(Me.BatchIdField, value) <> true) Then
                    Me.BatchIdField = value
                    Me.RaisePropertyChanged("BatchId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SummaryData() As SummaryData
            Get
                Return Me.SummaryDataField
            End Get
            Set
                ' Replacing SummaryData raises a notification. Changing members inside the held
                ' object does not.
                If (Object.ReferenceEquals(Me.SummaryDataField, value) <> true) Then
                    Me.SummaryDataField = value
                    Me.RaisePropertyChanged("SummaryData")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' KnownType lets the serializer build a BankcardTransactionResponsePro when the reply names
    ''' that type where this type is declared. Without it, such a reply fails to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTransactionResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransactionResponsePro))>  _
    Public Class BankcardTransactionResponse
        Inherits Response
        
        ''' <summary>
        ''' Decimal members in this class (Amount, FeeAmount, FinalBalance, CashBackAmount) read 0
        ''' when absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        ''' <summary>
        ''' CardType is compared with Equals in its setter and holds its type default when the reply
        ''' omits it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardTypeField As TypeCardType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FeeAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApprovalCodeField As String
        
        ''' <summary>
        ''' AVSResult is compared by reference in its setter, unlike CVResult, which uses Equals.
        ''' Only a new instance raises a notification.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AVSResultField As AVSResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BatchIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CVResultField As CVResult
        
        ''' <summary>
        ''' CardLevel and DowngradeCode are plain text and are stored as received.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardLevelField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DowngradeCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MaskedPANField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentAccountDataTokenField As String
        
        ''' <summary>
        ''' RetrievalReferenceNumber is text. It reads Nothing when the reply leaves it out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RetrievalReferenceNumberField As String
        
        ''' <summary>
        ''' Resubmit is compared with Equals in its setter. An omitted element leaves its type
        ''' default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResubmitField As Resubmit
        
        ''' <summary>
        ''' An omitted SettlementDate reads Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SettlementDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FinalBalanceField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrderIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CashBackAmountField As Decimal
        
        ''' <summary>
        ''' PrepaidCard is compared with Equals. It reads its type default when absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrepaidCardField As PrepaidCard
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExpireField As String
        
        ''' <summary>
        ''' ErrorType is held as raw text. Nothing in this class maps it to another type or raises
        ''' an error from it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorTypeField As String
        
        ''' <summary>
        ''' AuthorizationServerUrl is kept as a String. It is not parsed or checked as an address
        ''' here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthorizationServerUrlField As String
        
        ''' <summary>
        ''' PaymentAuthorizationRequest is stored as received text and passed back unchanged by its
        ''' getter.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaymentAuthorizationRequestField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProcessedAs3DField As Boolean
        
        ''' <summary>
        ''' EMVDataResponse is compared by reference in its setter. It reads Nothing when the reply
        ''' has no EMV element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EMVDataResponseField As EMVDataResponse
        
        ''' <summary>
        ''' Level3Added is compared with Equals and holds its type default when absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Level3AddedField As TypeLevel3Added
        
        ''' <summary>
        ''' Amount, CardType and FeeAmount have no Order, so they are written first, alphabetically.
        ''' ApprovalCode through Level3Added follow in ascending Order, 3 to 24.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return Me.AmountField
            End Get
            Set
                ' Decimal equality ignores scale here as well. Holding 100 and assigning 100.00
                ' raises nothing and keeps 100.
                If (Me.AmountField.Equals(value) <> true) Then
                    Me.AmountField = value
                    Me.RaisePropertyChanged("Amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardType() As TypeCardType
            Get
                Return Me.CardTypeField
            End Get
            Set
                ' Assigning the CardType already held raises nothing, because Equals reports a
                ' match.
                If (Me.CardTypeField.Equals(value) <> true) Then
                    Me.CardTypeField = value
                    Me.RaisePropertyChanged("CardType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        ''' <summary>
        ''' Order starts at 3 here. The three unordered members above still precede it whatever
        ''' numbers are used.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property ApprovalCode() As String
            Get
                Return Me.ApprovalCodeField
            End Get
            Set
                ' ApprovalCode sits at Order 3, the first position after the unordered Amount,
                ' CardType and FeeAmount.
                If (Object.ReferenceEquals(Me.ApprovalCodeField, value) <> true) Then
                    Me.ApprovalCodeField = value
                    Me.RaisePropertyChanged("ApprovalCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property AVSResult() As AVSResult
            Get
                Return Me.AVSResultField
            End Get
            Set
                ' Assigning Nothing over a held AVSResult counts as a change and raises the
                ' notification.
                If (Object.ReferenceEquals(Me.AVSResultField, value) <> true) Then
                    Me.AVSResultField = value
                    Me.RaisePropertyChanged("AVSResult")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property BatchId() As String
            Get
                Return Me.BatchIdField
            End Get
            Set
                ' BatchId (5) is expected after AVSResult (4) and before CVResult (6) in the
                ' ordered group.
                If (Object.ReferenceEquals(Me.BatchIdField, value) <> true) Then
                    Me.BatchIdField = value
                    Me.RaisePropertyChanged("BatchId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property CVResult() As CVResult
            Get
                Return Me.CVResultField
            End Get
            Set
                ' Unlike AVSResult just above, CVResult changes only when Equals reports a
                ' difference.
                If (Me.CVResultField.Equals(value) <> true) Then
                    Me.CVResultField = value
                    Me.RaisePropertyChanged("CVResult")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property CardLevel() As String
            Get
                Return Me.CardLevelField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardLevelField, value) <> true) Then
                    Me.CardLevelField = value
                    Me.RaisePropertyChanged("CardLevel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property DowngradeCode() As String
            Get
                Return Me.DowngradeCodeField
            End Get
            Set
                ' DowngradeCode (8) is expected after CardLevel (7) and before MaskedPAN (9).
                If (Object.ReferenceEquals(Me.DowngradeCodeField, value) <> true) Then
                    Me.DowngradeCodeField = value
                    Me.RaisePropertyChanged("DowngradeCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Property RetrievalReferenceNumber() As String
            Get
                Return Me.RetrievalReferenceNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RetrievalReferenceNumberField, value) <> true) Then
                    Me.RetrievalReferenceNumberField = value
                    Me.RaisePropertyChanged("RetrievalReferenceNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public Property Resubmit() As Resubmit
            Get
                Return Me.ResubmitField
            End Get
            Set
                If (Me.ResubmitField.Equals(value) <> true) Then
                    Me.ResubmitField = value
                    Me.RaisePropertyChanged("Resubmit")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public Property SettlementDate() As Date
            Get
                Return Me.SettlementDateField
            End Get
            Set
                ' An omitted SettlementDate already reads Date.MinValue, so assigning
                ' Date.MinValue raises nothing. Equal ticks with a different Kind also count as no
                ' change.
                If (Me.SettlementDateField.Equals(value) <> true) Then
                    Me.SettlementDateField = value
                    Me.RaisePropertyChanged("SettlementDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public Property FinalBalance() As Decimal
            Get
                Return Me.FinalBalanceField
            End Get
            Set
                ' FinalBalance is stored on its own. Nothing here derives it from Amount,
                ' FeeAmount or CashBackAmount.
                If (Me.FinalBalanceField.Equals(value) <> true) Then
                    Me.FinalBalanceField = value
                    Me.RaisePropertyChanged("FinalBalance")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public Property OrderId() As String
            Get
                Return Me.OrderIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OrderIdField, value) <> true) Then
                    Me.OrderIdField = value
                    Me.RaisePropertyChanged("OrderId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public Property CashBackAmount() As Decimal
            Get
                Return Me.CashBackAmountField
            End Get
            Set
                ' CashBackAmount sits at Order 16, between OrderId (15) and PrepaidCard (17).
                If (Me.CashBackAmountField.Equals(value) <> true) Then
                    Me.CashBackAmountField = value
                    Me.RaisePropertyChanged("CashBackAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=17)>  _
        Public Property PrepaidCard() As PrepaidCard
            Get
                Return Me.PrepaidCardField
            End Get
            Set
                ' PrepaidCard is compared with Equals rather than by reference.
                If (Me.PrepaidCardField.Equals(value) <> true) Then
                    Me.PrepaidCardField = value
                    Me.RaisePropertyChanged("PrepaidCard")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=18)>  _
        Public Property Expire() As String
            Get
                Return Me.ExpireField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExpireField, value) <> true) Then
                    Me.ExpireField = value
                    Me.RaisePropertyChanged("Expire")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=19)>  _
        Public Property ErrorType() As String
            Get
                Return Me.ErrorTypeField
            End Get
            Set
                ' ErrorType is compared by reference, so re-reading identical text through a new
                ' instance still raises the notification.
                If (Object.ReferenceEquals(Me.ErrorTypeField, value) <> true) Then
                    Me.ErrorTypeField = value
                    Me.RaisePropertyChanged("ErrorType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=20)>  _
        Public Property AuthorizationServerUrl() As String
            Get
                Return Me.AuthorizationServerUrlField
            End Get
            Set
                ' The URL string is replaced only when a different instance is assigned. The text
                ' is not validated.
                If (Object.ReferenceEquals(Me.AuthorizationServerUrlField, value) <> true) Then
                    Me.AuthorizationServerUrlField = value
                    Me.RaisePropertyChanged("AuthorizationServerUrl")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=21)>  _
        Public Property PaymentAuthorizationRequest() As String
            Get
                Return Me.PaymentAuthorizationRequestField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PaymentAuthorizationRequestField, value) <> true) Then
                    Me.PaymentAuthorizationRequestField = value
                    Me.RaisePropertyChanged("PaymentAuthorizationRequest")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' An omitted ProcessedAs3D reads False, the same as an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)>  _
        Public Property ProcessedAs3D() As Boolean
            Get
                Return Me.ProcessedAs3DField
            End Get
            Set
                ' Setting False on an omitted ProcessedAs3D raises nothing, since the field
                ' already reads False.
                If (Me.ProcessedAs3DField.Equals(value) <> true) Then
                    Me.ProcessedAs3DField = value
                    Me.RaisePropertyChanged("ProcessedAs3D")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=23)>  _
        Public Property EMVDataResponse() As EMVDataResponse
            Get
                Return Me.EMVDataResponseField
            End Get
            Set
                ' Only a new EMVDataResponse instance raises the notification. Edits to the held
                ' object do not.
                If (Object.ReferenceEquals(Me.EMVDataResponseField, value) <> true) Then
                    Me.EMVDataResponseField = value
                    Me.RaisePropertyChanged("EMVDataResponse")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is the highest Order in the class. A new member given a lower Order would be
        ''' expected earlier on the wire and would shift where existing elements are looked for.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=24)>  _
        Public Property Level3Added() As TypeLevel3Added
            Get
                Return Me.Level3AddedField
            End Get
            Set
                ' The Level3Added setter compares with Equals, so assigning the value already
                ' held, including the default, raises nothing.
                If (Me.Level3AddedField.Equals(value) <> true) Then
                    Me.Level3AddedField = value
                    Me.RaisePropertyChanged("Level3Added")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Extended bankcard reply. Its contract sits in its own namespace ending in "/Pro". Inherited
    ''' members are written first, in the base namespace, then AdviceResponse,
    ''' CommercialCardResponse and ReturnedACI alphabetically, in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTransactionResponsePro", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro")>  _
    Public Class BankcardTransactionResponsePro
        Inherits BankcardTransactionResponse
        
        ''' <summary>
        ''' The three Pro fields read as their type defaults when the reply carries only base
        ''' members.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdviceResponseField As AdviceResponse
        
        ''' <summary>
        ''' CommercialCardResponse is compared with Equals in its setter.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CommercialCardResponseField As CommercialCardResponse
        
        ''' <summary>
        ''' ReturnedACI is text and is compared by reference in its setter. It reads Nothing when a
        ''' reply carries only base members.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReturnedACIField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AdviceResponse() As AdviceResponse
            Get
                ' The getter returns only this class's own field. The inherited members keep their
                ' own getters and setters in BankcardTransactionResponse.
                Return Me.AdviceResponseField
            End Get
            Set
                ' AdviceResponse and CommercialCardResponse are compared with Equals, not by
                ' reference. Assigning an equal value raises no notification.
                If (Me.AdviceResponseField.Equals(value) <> true) Then
                    Me.AdviceResponseField = value
                    Me.RaisePropertyChanged("AdviceResponse")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CommercialCardResponse() As CommercialCardResponse
            Get
                Return Me.CommercialCardResponseField
            End Get
            Set
                ' Like AdviceResponse, CommercialCardResponse raises its notification only when
                ' Equals reports a difference.
                If (Me.CommercialCardResponseField.Equals(value) <> true) Then
                    Me.CommercialCardResponseField = value
                    Me.RaisePropertyChanged("CommercialCardResponse")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReturnedACI() As String
            Get
                Return Me.ReturnedACIField
            End Get
            Set
                ' ReturnedACI raises through the inherited RaisePropertyChanged, the same path the
                ' base class members use.
                If (Object.ReferenceEquals(Me.ReturnedACIField, value) <> true) Then
                    Me.ReturnedACIField = value
                    Me.RaisePropertyChanged("ReturnedACI")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a bankcard capture. KnownType allows a BankcardCaptureResponsePro to arrive where
    ''' this type is declared. BatchId, IndustryType and TransactionSummaryData have no Order and
    ''' come first, alphabetically, followed by PrepaidCard (3) and ErrorType (4).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardCaptureResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardCaptureResponsePro))>  _
    Public Class BankcardCaptureResponse
        Inherits Response
        
        ''' <summary>
        ''' BatchId reads Nothing when the capture reply omits it and sorts first among the
        ''' unordered members.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BatchIdField As String
        
        ''' <summary>
        ''' IndustryType is compared with Equals in its setter.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndustryTypeField As IndustryType
        
        ''' <summary>
        ''' TransactionSummaryData is compared by reference in its setter and reads Nothing when
        ''' absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionSummaryDataField As TransactionSummaryData
        
        ''' <summary>
        ''' PrepaidCard is compared with Equals in its setter and holds its type default when
        ''' absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrepaidCardField As PrepaidCard
        
        ''' <summary>
        ''' ErrorType is raw text, as in the transaction reply, and is the last element expected, at
        ''' Order 4.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorTypeField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BatchId() As String
            Get
                Return Me.BatchIdField
            End Get
            Set
                ' A BatchId replaced here changes only this field. The Pro subclass inherits this
                ' setter unchanged.
                If (Object.ReferenceEquals(Me.BatchIdField, value) <> true) Then
                    Me.BatchIdField = value
                    Me.RaisePropertyChanged("BatchId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IndustryType() As IndustryType
            Get
                Return Me.IndustryTypeField
            End Get
            Set
                ' Because IndustryType is compared with Equals, assigning the value it already
                ' holds raises no notification.
                If (Me.IndustryTypeField.Equals(value) <> true) Then
                    Me.IndustryTypeField = value
                    Me.RaisePropertyChanged("IndustryType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionSummaryData() As TransactionSummaryData
            Get
                Return Me.TransactionSummaryDataField
            End Get
            Set
                ' Assigning a different TransactionSummaryData instance raises the notification
                ' even if its contents match the old one.
                If (Object.ReferenceEquals(Me.TransactionSummaryDataField, value) <> true) Then
                    Me.TransactionSummaryDataField = value
                    Me.RaisePropertyChanged("TransactionSummaryData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 still places PrepaidCard after the three unordered members, not before
        ''' TransactionSummaryData.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property PrepaidCard() As PrepaidCard
            Get
                Return Me.PrepaidCardField
            End Get
            Set
                If (Me.PrepaidCardField.Equals(value) <> true) Then
                    Me.PrepaidCardField = value
                    Me.RaisePropertyChanged("PrepaidCard")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property ErrorType() As String
            Get
                Return Me.ErrorTypeField
            End Get
            Set
                ' ErrorType follows the reference test used by every String member in these
                ' classes.
                If (Object.ReferenceEquals(Me.ErrorTypeField, value) <> true) Then
                    Me.ErrorTypeField = value
                    Me.RaisePropertyChanged("ErrorType")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Declares no members of its own. It exists so that a reply naming this contract in the "/Pro"
    ''' namespace resolves to a type instead of failing, and it carries only the inherited capture
    ''' members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BankcardCaptureResponsePro", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro")>  _
    Public Class BankcardCaptureResponsePro
        Inherits BankcardCaptureResponse
    End Class
    
End Namespace
