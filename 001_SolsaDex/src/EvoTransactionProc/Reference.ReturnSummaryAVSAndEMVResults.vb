' Defines five serializable data contracts for a transaction service's replies: ReturnInformation
' (a return code, date and reason), SummaryData with its SummaryTotals, AVSResult and
' EMVDataResponse. Each class keeps its values in private backing fields. Each property setter
' stores a new value only when it differs from the current one, then raises PropertyChanged
' through the class's own RaisePropertyChanged helper. SummaryData is the only class that refers
' to another class in this file: it holds seven SummaryTotals references. Each class also carries
' an ExtensionData object, so the data contract serializer can keep elements it does not recognise
' and write them back out when the object is serialized again.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace EvoTransactionProc
    
    ''' <summary>
    ''' The DataContract Name equals the class name, so the XML element is named ReturnInformation.
    ''' Its contract namespace differs from the one SummaryData and SummaryTotals share, so these
    ''' elements are qualified differently on the wire. Serializable also allows the classic runtime
    ''' formatters, and the NonSerialized and OptionalField markers below apply to that path.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReturnInformation", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking")>  _
    Public Class ReturnInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this object out of classic runtime serialization. Only the data
        ''' contract serializer round-trips unknown elements, and after a classic-formatter round
        ''' trip this field is Nothing.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a classic-formatter stream that lacks this field still deserialize.
        ''' In that case the field stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReturnCodeField As String
        
        ''' <summary>
        ''' Date is a value type, so an absent or never-set ReturnDate holds Date's default value
        ''' rather than Nothing. A caller cannot tell "not sent" apart from that default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReturnDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReturnReasonField As String
        
        ''' <summary>
        ''' The serializer assigns this object while reading and writes its contents back while
        ''' writing. Browsable(false) hides it from property grids. Unlike the other setters, this
        ''' one raises no PropertyChanged.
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
        ''' There is no Order or Name, so the element takes the property name. All three members
        ''' here lack Order, so they are written alphabetically: ReturnCode, ReturnDate,
        ''' ReturnReason.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReturnCode() As String
            Get
                Return Me.ReturnCodeField
            End Get
            Set
                ' ReferenceEquals compares identity, not text. Suppose "AB" is stored and "A" &
                ' "B" is built at run time and assigned: the references differ, so the field is
                ' replaced and the event fires even though the text is the same. Assigning Nothing
                ' over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.ReturnCodeField, value) <> true) Then
                    Me.ReturnCodeField = value
                    Me.RaisePropertyChanged("ReturnCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReturnDate() As Date
            Get
                Return Me.ReturnDateField
            End Get
            Set
                ' Date.Equals compares the value, so assigning the same instant again leaves the
                ' field alone and raises no event.
                If (Me.ReturnDateField.Equals(value) <> true) Then
                    Me.ReturnDateField = value
                    Me.RaisePropertyChanged("ReturnDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReturnReason() As String
            Get
                Return Me.ReturnReasonField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReturnReasonField, value) <> true) Then
                    Me.ReturnReasonField = value
                    Me.RaisePropertyChanged("ReturnReason")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden PropertyChangedEvent field, and RaisePropertyChanged
        ''' reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The delegate is copied into a local before the null test. A handler removed on another
        ''' thread between the test and the call therefore cannot leave the invoke pointing at
        ''' Nothing. With no subscribers the method does nothing. Setters call it only after
        ''' assigning the field, so handlers already read the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups seven SummaryTotals references, and any of them may be Nothing. No member sets Order,
    ''' so they are written alphabetically: CashBackTotals, CreditReturnTotals, CreditTotals,
    ''' DebitReturnTotals, DebitTotals, NetTotals, VoidTotals. It shares its contract namespace with
    ''' SummaryTotals.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SummaryData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Class SummaryData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' This is a reference field, so it starts as Nothing and stays Nothing when the element is
        ''' absent from the stream.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CashBackTotalsField As SummaryTotals
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditReturnTotalsField As SummaryTotals
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreditTotalsField As SummaryTotals
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DebitReturnTotalsField As SummaryTotals
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DebitTotalsField As SummaryTotals
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NetTotalsField As SummaryTotals
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VoidTotalsField As SummaryTotals
        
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
        Public Property CashBackTotals() As SummaryTotals
            Get
                Return Me.CashBackTotalsField
            End Get
            Set
                ' Comparison is by reference. Assigning a different SummaryTotals instance with
                ' identical NetAmount and Count still fires the event. Changing NetAmount on the
                ' instance already held fires only on that SummaryTotals, not here, so listeners
                ' need to subscribe to the child objects as well.
                If (Object.ReferenceEquals(Me.CashBackTotalsField, value) <> true) Then
                    Me.CashBackTotalsField = value
                    Me.RaisePropertyChanged("CashBackTotals")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreditReturnTotals() As SummaryTotals
            Get
                Return Me.CreditReturnTotalsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CreditReturnTotalsField, value) <> true) Then
                    Me.CreditReturnTotalsField = value
                    Me.RaisePropertyChanged("CreditReturnTotals")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreditTotals() As SummaryTotals
            Get
                Return Me.CreditTotalsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CreditTotalsField, value) <> true) Then
                    Me.CreditTotalsField = value
                    Me.RaisePropertyChanged("CreditTotals")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DebitReturnTotals() As SummaryTotals
            Get
                Return Me.DebitReturnTotalsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DebitReturnTotalsField, value) <> true) Then
                    Me.DebitReturnTotalsField = value
                    Me.RaisePropertyChanged("DebitReturnTotals")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DebitTotals() As SummaryTotals
            Get
                Return Me.DebitTotalsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DebitTotalsField, value) <> true) Then
                    Me.DebitTotalsField = value
                    Me.RaisePropertyChanged("DebitTotals")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The class never computes NetTotals from the other six groups. It holds whatever is
        ''' assigned or deserialized.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NetTotals() As SummaryTotals
            Get
                Return Me.NetTotalsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NetTotalsField, value) <> true) Then
                    Me.NetTotalsField = value
                    Me.RaisePropertyChanged("NetTotals")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VoidTotals() As SummaryTotals
            Get
                Return Me.VoidTotalsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VoidTotalsField, value) <> true) Then
                    Me.VoidTotalsField = value
                    Me.RaisePropertyChanged("VoidTotals")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class has its own copy of this helper and its own event, so a subscriber to
        ''' SummaryData hears only SummaryData's property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs a Decimal amount with an Integer count. Both are value types, so a fresh or partly
    ''' deserialized instance reads 0 for whichever is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SummaryTotals", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Class SummaryTotals
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NetAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountField As Integer
        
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
        ''' NetAmount has no Order, so it is written before Count even though alphabetical order
        ''' would put Count first. Members without Order always come ahead of ordered ones.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NetAmount() As Decimal
            Get
                Return Me.NetAmountField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. If 1.0 is stored and
                ' 1.00 is assigned, Equals is True, so the field keeps 1.0, no event fires, and
                ' the later value's trailing-zero scale is not kept.
                If (Me.NetAmountField.Equals(value) <> true) Then
                    Me.NetAmountField = value
                    Me.RaisePropertyChanged("NetAmount")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 puts Count after the unordered NetAmount. Renumbering it would not move it
        ''' ahead, because members without Order still come first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property Count() As Integer
            Get
                Return Me.CountField
            End Get
            Set
                ' A new instance already holds 0, so assigning 0 as the first value raises no
                ' event.
                If (Me.CountField.Equals(value) <> true) Then
                    Me.CountField = value
                    Me.RaisePropertyChanged("Count")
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
    ''' Holds one string result and seven results of other types. Four members lack Order and are
    ''' written first, alphabetically: ActualResult, AddressResult, CountryResult, StateResult. Then
    ''' come PostalCodeResult (4), PhoneResult (5), CardholderNameResult (6) and CityResult (7).
    ''' Only the relative order of the numbers matters, so the gap below 4 has no effect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AVSResult", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Class AVSResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The only string in this class. It starts as Nothing, and its setter compares by
        ''' reference like the other string properties.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActualResultField As String
        
        ''' <summary>
        ''' Unlike the string and SummaryTotals fields, the setters for this field and the six after
        ''' it compare with the field's own Equals rather than ReferenceEquals.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressResultField As AddressResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryResultField As CountryResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StateResultField As StateResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PostalCodeResultField As PostalCodeResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PhoneResultField As PhoneResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardholderNameResultField As CardholderNameResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CityResultField As CityResult
        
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
        Public Property ActualResult() As String
            Get
                Return Me.ActualResultField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ActualResultField, value) <> true) Then
                    Me.ActualResultField = value
                    Me.RaisePropertyChanged("ActualResult")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AddressResult() As AddressResult
            Get
                Return Me.AddressResultField
            End Get
            Set
                ' Assigning a value that Equals the stored one leaves the field untouched and
                ' raises nothing. Only a value that compares unequal replaces the field and fires
                ' AddressResult.
                If (Me.AddressResultField.Equals(value) <> true) Then
                    Me.AddressResultField = value
                    Me.RaisePropertyChanged("AddressResult")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CountryResult() As CountryResult
            Get
                Return Me.CountryResultField
            End Get
            Set
                If (Me.CountryResultField.Equals(value) <> true) Then
                    Me.CountryResultField = value
                    Me.RaisePropertyChanged("CountryResult")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StateResult() As StateResult
            Get
                Return Me.StateResultField
            End Get
            Set
                If (Me.StateResultField.Equals(value) <> true) Then
                    Me.StateResultField = value
                    Me.RaisePropertyChanged("StateResult")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 makes this the first element after the four unordered members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property PostalCodeResult() As PostalCodeResult
            Get
                Return Me.PostalCodeResultField
            End Get
            Set
                If (Me.PostalCodeResultField.Equals(value) <> true) Then
                    Me.PostalCodeResultField = value
                    Me.RaisePropertyChanged("PostalCodeResult")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 keeps PhoneResult directly after PostalCodeResult, whatever their names would
        ''' sort to.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property PhoneResult() As PhoneResult
            Get
                Return Me.PhoneResultField
            End Get
            Set
                If (Me.PhoneResultField.Equals(value) <> true) Then
                    Me.PhoneResultField = value
                    Me.RaisePropertyChanged("PhoneResult")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property CardholderNameResult() As CardholderNameResult
            Get
                Return Me.CardholderNameResultField
            End Get
            Set
                If (Me.CardholderNameResultField.Equals(value) <> true) Then
                    Me.CardholderNameResultField = value
                    Me.RaisePropertyChanged("CardholderNameResult")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 is the highest here, so CityResult is always written last, although
        ''' alphabetically it would sort near the front.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property CityResult() As CityResult
            Get
                Return Me.CityResultField
            End Get
            Set
                If (Me.CityResultField.Equals(value) <> true) Then
                    Me.CityResultField = value
                    Me.RaisePropertyChanged("CityResult")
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
    ''' Six string members, none with Order, so they are written alphabetically:
    ''' ApplicationTransactionCount, CardAuthenticationResultsCode, IssuerAuthenticationData,
    ''' IssuerScriptTemplate1, IssuerScriptTemplate2, ResponseCode. The class stores these strings
    ''' as given, without parsing, length checks or format checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EMVDataResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Class EMVDataResponse
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Declared as String, not a number. Any conversion is up to the caller, and an absent
        ''' element leaves it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationTransactionCountField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardAuthenticationResultsCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IssuerAuthenticationDataField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IssuerScriptTemplate1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IssuerScriptTemplate2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResponseCodeField As String
        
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
        Public Property ApplicationTransactionCount() As String
            Get
                Return Me.ApplicationTransactionCountField
            End Get
            Set
                ' Two separately built strings with the same characters count as different here,
                ' so re-assigning equal text from a new response still fires the event.
                If (Object.ReferenceEquals(Me.ApplicationTransactionCountField, value) <> true) Then
                    Me.ApplicationTransactionCountField = value
                    Me.RaisePropertyChanged("ApplicationTransactionCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardAuthenticationResultsCode() As String
            Get
                Return Me.CardAuthenticationResultsCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardAuthenticationResultsCodeField, value) <> true) Then
                    Me.CardAuthenticationResultsCodeField = value
                    Me.RaisePropertyChanged("CardAuthenticationResultsCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IssuerAuthenticationData() As String
            Get
                Return Me.IssuerAuthenticationDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IssuerAuthenticationDataField, value) <> true) Then
                    Me.IssuerAuthenticationDataField = value
                    Me.RaisePropertyChanged("IssuerAuthenticationData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IssuerScriptTemplate1() As String
            Get
                Return Me.IssuerScriptTemplate1Field
            End Get
            Set
                ' IssuerScriptTemplate1 and IssuerScriptTemplate2 are independent fields. Setting
                ' one never touches or notifies the other.
                If (Object.ReferenceEquals(Me.IssuerScriptTemplate1Field, value) <> true) Then
                    Me.IssuerScriptTemplate1Field = value
                    Me.RaisePropertyChanged("IssuerScriptTemplate1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IssuerScriptTemplate2() As String
            Get
                Return Me.IssuerScriptTemplate2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.IssuerScriptTemplate2Field, value) <> true) Then
                    Me.IssuerScriptTemplate2Field = value
                    Me.RaisePropertyChanged("IssuerScriptTemplate2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ResponseCode in this class is separate from any response code on other objects in this
        ''' file. Nothing links it to ReturnInformation.ReturnCode.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ResponseCode() As String
            Get
                Return Me.ResponseCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ResponseCodeField, value) <> true) Then
                    Me.ResponseCodeField = value
                    Me.RaisePropertyChanged("ResponseCode")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-test pattern as the other classes' helpers, raised with the property's
        ''' name as a literal string. Renaming a property without updating that literal would notify
        ''' under the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
