' Defines data contracts for transaction-processing messages, each keeping its fields behind
' properties that raise PropertyChanged only when the stored value changes. PingResponse is the
' body that EVOServiceInfo.PingResponse1 wraps, carrying a success flag and a message. Transaction
' is a base contract whose KnownType list lets the serializer accept four derived transaction
' types wherever a Transaction is declared. Transaction nests a TransactionCustomerData, which has
' a derived type of its own and two CustomerInfo blocks, one for billing and one for shipping.
Imports System.Runtime.Serialization

Namespace EvoTransactionProc

    ''' <summary>
    ''' IsSuccess is a Boolean, so a reply that omits it deserializes as False, the same as an
    ''' explicit failure.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     DataContractAttribute(Name:="PingResponse", [Namespace]:="http://schemas.evosnap.com/Ipc.General.WCF.Contracts.Common/External")> _
    Public Class PingResponse
        Implements IExtensibleDataObject
        Implements System.ComponentModel.INotifyPropertyChanged

        <Global.System.NonSerializedAttribute()> _
        Private extensionDataField As ExtensionDataObject

        <OptionalFieldAttribute()> _
        Private IsSuccessField As Boolean

        <OptionalFieldAttribute()> _
        Private MessageField As String

        ''' <summary>
        ''' Holds elements of a received PingResponse that this contract does not define, so they
        ''' are written back if the object is serialized again.
        ''' </summary>
        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <DataMember()> _
        Public Property IsSuccess() As Boolean
            Get
                Return Me.IsSuccessField
            End Get
            Set(ByVal value As Boolean)
                ' Booleans are compared by value. Setting True twice raises PropertyChanged only
                ' the first time.
                If Not Me.IsSuccessField.Equals(value) Then
                    Me.IsSuccessField = value
                    Me.RaisePropertyChanged("IsSuccess")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property Message() As String
            Get
                Return Me.MessageField
            End Get
            Set(ByVal value As String)
                ' As with the other String properties, the check compares references, so a
                ' different instance with the same text still raises the event.
                If Not Object.ReferenceEquals(Me.MessageField, value) Then
                    Me.MessageField = value
                    Me.RaisePropertyChanged("Message")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The KnownType entries let a member declared as Transaction carry an
    ''' ElectronicCheckingTransaction, StoredValueTransaction, BankcardTransaction or
    ''' BankcardTransactionPro. The serializer marks the element with the derived contract's type,
    ''' and an unlisted derived type causes a serialization error.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     DataContractAttribute(Name:="Transaction", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"), _
     KnownTypeAttribute(GetType(Global.SolsaDex.EvoTransactionProc.ElectronicCheckingTransaction)), _
     KnownTypeAttribute(GetType(Global.SolsaDex.EvoTransactionProc.StoredValueTransaction)), _
     KnownTypeAttribute(GetType(Global.SolsaDex.EvoTransactionProc.BankcardTransaction)), _
     KnownTypeAttribute(GetType(Global.SolsaDex.EvoTransactionProc.BankcardTransactionPro))> _
    Public Class Transaction
        Implements IExtensibleDataObject
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Excluded from field-based serialization. The data contract serializer uses the
        ''' ExtensionData property instead.
        ''' </summary>
        <Global.System.NonSerializedAttribute()> _
        Private extensionDataField As ExtensionDataObject

        <OptionalFieldAttribute()> _
        Private CustomerDataField As Global.SolsaDex.EvoTransactionProc.TransactionCustomerData

        <OptionalFieldAttribute()> _
        Private ReportingDataField As Global.SolsaDex.EvoTransactionProc.TransactionReportingData

        <OptionalFieldAttribute()> _
        Private AddendumField As Global.SolsaDex.EvoTransactionProc.Addendum

        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <DataMember()> _
        Public Property CustomerData() As Global.SolsaDex.EvoTransactionProc.TransactionCustomerData
            Get
                Return Me.CustomerDataField
            End Get
            Set(ByVal value As Global.SolsaDex.EvoTransactionProc.TransactionCustomerData)
                ' Replacing the CustomerData instance raises the event here. Changes inside the
                ' existing TransactionCustomerData raise only that object's own PropertyChanged.
                If Not Object.ReferenceEquals(Me.CustomerDataField, value) Then
                    Me.CustomerDataField = value
                    Me.RaisePropertyChanged("CustomerData")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property ReportingData() As Global.SolsaDex.EvoTransactionProc.TransactionReportingData
            Get
                Return Me.ReportingDataField
            End Get
            Set(ByVal value As Global.SolsaDex.EvoTransactionProc.TransactionReportingData)
                If Not Object.ReferenceEquals(Me.ReportingDataField, value) Then
                    Me.ReportingDataField = value
                    Me.RaisePropertyChanged("ReportingData")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 2 places Addendum after the members that have no Order. The serializer writes
        ''' unordered members first, alphabetically (CustomerData, then ReportingData), and then
        ''' Addendum, so changing this number changes the element sequence on the wire.
        ''' </summary>
        <DataMember(Order:=2)> _
        Public Property Addendum() As Global.SolsaDex.EvoTransactionProc.Addendum
            Get
                Return Me.AddendumField
            End Get
            Set(ByVal value As Global.SolsaDex.EvoTransactionProc.Addendum)
                If Not Object.ReferenceEquals(Me.AddendumField, value) Then
                    Me.AddendumField = value
                    Me.RaisePropertyChanged("Addendum")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached. Because deserialization goes
        ''' through these setters, they also run while a received message is being read.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The KnownType entry lets an ElectronicCheckingCustomerData appear wherever a
    ''' TransactionCustomerData is declared, such as Transaction.CustomerData.
    ''' </summary>
    <Global.System.SerializableAttribute(), _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     DataContractAttribute(Name:="TransactionCustomerData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"), _
     KnownTypeAttribute(GetType(Global.SolsaDex.EvoTransactionProc.ElectronicCheckingCustomerData))> _
    Public Class TransactionCustomerData
        Implements IExtensibleDataObject
        Implements System.ComponentModel.INotifyPropertyChanged

        <Global.System.NonSerializedAttribute()> _
        Private extensionDataField As ExtensionDataObject

        ''' <summary>
        ''' BillingData and ShippingData both use CustomerInfo. If the same instance is assigned to
        ''' both, they become one object, and an edit through one shows through the other.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private BillingDataField As Global.SolsaDex.EvoTransactionProc.CustomerInfo

        ''' <summary>
        ''' CustomerId and CustomerTaxId are plain Strings, and no format or length is checked
        ''' before they are sent.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private CustomerIdField As String

        <OptionalFieldAttribute()> _
        Private CustomerTaxIdField As String

        <OptionalFieldAttribute()> _
        Private ShippingDataField As Global.SolsaDex.EvoTransactionProc.CustomerInfo

        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <DataMember()> _
        Public Property BillingData() As Global.SolsaDex.EvoTransactionProc.CustomerInfo
            Get
                Return Me.BillingDataField
            End Get
            Set(ByVal value As Global.SolsaDex.EvoTransactionProc.CustomerInfo)
                ' The reference test means that setting the CustomerInfo that is already assigned
                ' raises nothing. Any different instance, even one with identical contents, raises
                ' PropertyChanged for "BillingData".
                If Not Object.ReferenceEquals(Me.BillingDataField, value) Then
                    Me.BillingDataField = value
                    Me.RaisePropertyChanged("BillingData")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property CustomerId() As String
            Get
                Return Me.CustomerIdField
            End Get
            Set(ByVal value As String)
                If Not Object.ReferenceEquals(Me.CustomerIdField, value) Then
                    Me.CustomerIdField = value
                    Me.RaisePropertyChanged("CustomerId")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property CustomerTaxId() As String
            Get
                Return Me.CustomerTaxIdField
            End Get
            Set(ByVal value As String)
                If Not Object.ReferenceEquals(Me.CustomerTaxIdField, value) Then
                    Me.CustomerTaxIdField = value
                    Me.RaisePropertyChanged("CustomerTaxId")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property ShippingData() As Global.SolsaDex.EvoTransactionProc.CustomerInfo
            Get
                Return Me.ShippingDataField
            End Get
            Set(ByVal value As Global.SolsaDex.EvoTransactionProc.CustomerInfo)
                ' Follows the same reference rule as BillingData, reporting "ShippingData"
                ' independently of it.
                If Not Object.ReferenceEquals(Me.ShippingDataField, value) Then
                    Me.ShippingDataField = value
                    Me.RaisePropertyChanged("ShippingData")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
