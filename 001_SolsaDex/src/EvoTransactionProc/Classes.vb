' Defines four data-contract classes that carry billing-schedule, order-detail, bill-payment and
' healthcare-amount values through DataContractSerializer. Each class pairs private backing fields
' with public properties. A setter compares the old and new value and, only when they differ,
' stores the value and then raises PropertyChanged through the class's own protected helper, so a
' listener already sees the new value. An ExtensionData slot on every class keeps XML elements the
' contract does not recognize, so a received object can be written back out without losing them.
' Members typed as other contract classes in this namespace serialize as nested child elements.
Imports System.Runtime.Serialization

Namespace EvoTransactionProc
    ''' <summary>
    ''' The DataContract name and namespace fix the XML element the serializer reads and writes.
    ''' Serializable together with OptionalField lets binary formatters accept streams that lack any
    ''' of the five data fields. None of the DataMember attributes below gives an Order, so the
    ''' serializer writes the members alphabetically: DownPayment, Installments, Interval, Period,
    ''' StartDate.
    ''' </summary>
    <Serializable(), _
    System.Diagnostics.DebuggerStepThrough(), _
    System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
    Runtime.Serialization.DataContractAttribute(Name:="ManagedBilling", Namespace:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")> _
    Public Class ManagedBilling
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds unrecognized elements captured during data-contract deserialization. NonSerialized
        ''' keeps it out of binary streams, so only the data-contract path carries those elements
        ''' through a round trip.
        ''' </summary>
        <System.NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Decimal starts at 0, and DataMember leaves EmitDefaultValue on, so an unset down payment
        ''' is still written as 0 rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private DownPaymentField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private InstallmentsField As Global.SolsaDex.EvoTransactionProc.ManagedBillingInstallments

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private IntervalField As Global.SolsaDex.EvoTransactionProc.Interval

        ''' <summary>
        ''' Period is a plain Integer with no range check anywhere here, so zero or negative values
        ''' are stored and serialized as given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PeriodField As Integer

        ''' <summary>
        ''' An unset StartDate stays at Date.MinValue and is serialized with that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private StartDateField As Date

        ''' <summary>
        ''' DataContractSerializer fills and reads this through IExtensibleDataObject. Code that
        ''' builds or copies these objects by hand should carry the value over, or unknown elements
        ''' are dropped on the next write.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal Value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = Value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property DownPayment() As Decimal
            Get
                Return Me.DownPaymentField
            End Get
            Set(ByVal value As Decimal)
                ' Decimal.Equals compares numeric value, not scale. With 1.0 stored, assigning
                ' 1.00 counts as no change, raises nothing, and keeps 1.0 with its single decimal
                ' place.
                If Not Me.DownPaymentField.Equals(value) Then
                    Me.DownPaymentField = value
                    Me.RaisePropertyChanged("DownPayment")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Installments() As Global.SolsaDex.EvoTransactionProc.ManagedBillingInstallments
            Get
                Return Me.InstallmentsField
            End Get
            Set(ByVal value As Global.SolsaDex.EvoTransactionProc.ManagedBillingInstallments)
                ' Reference members are compared by identity, not content. A different
                ' ManagedBillingInstallments instance with identical values is still stored and
                ' still raises the event, while assigning Nothing over Nothing raises nothing.
                If Not Object.ReferenceEquals(Me.InstallmentsField, value) Then
                    Me.InstallmentsField = value
                    Me.RaisePropertyChanged("Installments")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Interval() As Global.SolsaDex.EvoTransactionProc.Interval
            Get
                Return Me.IntervalField
            End Get
            Set(ByVal value As Global.SolsaDex.EvoTransactionProc.Interval)
                ' Interval is compared with Equals on the stored field, like the numeric members,
                ' rather than by reference, so reassigning the current value is ignored.
                If Not Me.IntervalField.Equals(value) Then
                    Me.IntervalField = value
                    Me.RaisePropertyChanged("Interval")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Period() As Integer
            Get
                Return Me.PeriodField
            End Get
            Set(ByVal value As Integer)
                ' For example, with Period holding 0 on a fresh object, assigning 0 raises
                ' nothing, while assigning 12 stores it and raises "Period".
                If Not Me.PeriodField.Equals(value) Then
                    Me.PeriodField = value
                    Me.RaisePropertyChanged("Period")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property StartDate() As Date
            Get
                Return Me.StartDateField
            End Get
            Set(ByVal value As Date)
                ' Date.Equals compares ticks and ignores Kind. Assigning the same tick count with
                ' a different Kind, Utc versus Local, is treated as no change, so the old Kind is
                ' kept and governs how the date is written out.
                If Not Me.StartDateField.Equals(value) Then
                    Me.StartDateField = value
                    Me.RaisePropertyChanged("StartDate")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The event is raised synchronously from each setter after the backing field is updated,
        ''' on the thread that calls the setter, so handlers reading the property get the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters on unbound objects only
        ''' pay for the comparison. The string passed must match the property name exactly, or
        ''' binding listeners refresh the wrong member or none.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Members without an Order are written first, alphabetically: BaseAmount, CommodityCode,
    ''' CompanyName, CustomerCode, DestinationCountryCode, DestinationPostal. After those come the
    ''' ordered members by ascending Order, Description (6) through Tax (17). Changing or adding an
    ''' Order moves the element in the XML, which must still match what the service expects.
    ''' </summary>
    <Serializable(), _
    System.Diagnostics.DebuggerStepThrough(), _
    System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
    Runtime.Serialization.DataContractAttribute(Name:="Level2Data", Namespace:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")> _
    Public Class Level2Data
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' As in ManagedBilling, extra elements survive a data-contract deserialize-then-serialize
        ''' cycle but are not kept by binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Every amount field starts at 0 and is emitted as 0 when never set. Nothing in this class
        ''' checks that the amounts relate to each other or are non-negative.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private BaseAmountField As Decimal

        ''' <summary>
        ''' String members start as Nothing, and the serializer writes an unset one as a nil element
        ''' rather than an empty string.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private CommodityCodeField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private CompanyNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private CustomerCodeField As String

        ''' <summary>
        ''' The country code is compared with Equals in its setter, not by reference, unlike the
        ''' string and nested-object members.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private DestinationCountryCodeField As Global.SolsaDex.EvoTransactionProc.TypeISOCountryCodeA3

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private DestinationPostalField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private DescriptionField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private DiscountAmountField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private DutyAmountField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private FreightAmountField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private MiscHandlingAmountField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private OrderDateField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private OrderNumberField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private RequesterNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ShipFromPostalCodeField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ShipmentIdField As String

        ''' <summary>
        ''' TaxExempt and Tax hold nested contract objects, written as child elements or as nil
        ''' while unset.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TaxExemptField As Global.SolsaDex.EvoTransactionProc.TaxExempt

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private TaxField As Global.SolsaDex.EvoTransactionProc.Tax

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal Value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = Value
            End Set
        End Property

        ''' <summary>
        ''' BaseAmount has no Order, so it is serialized before every ordered member even though
        ''' Description and the other amounts follow it in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property BaseAmount() As Decimal
            Get
                Return Me.BaseAmountField
            End Get
            Set(ByVal value As Decimal)
                If Not Me.BaseAmountField.Equals(value) Then
                    Me.BaseAmountField = value
                    Me.RaisePropertyChanged("BaseAmount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property CommodityCode() As String
            Get
                Return Me.CommodityCodeField
            End Get
            Set(ByVal value As String)
                ' Strings are compared by reference too. An equal but separately built string,
                ' such as one read from user input, still raises CommodityCode. Reassigning the
                ' very same instance, or Nothing over Nothing, does not.
                If Not Object.ReferenceEquals(Me.CommodityCodeField, value) Then
                    Me.CommodityCodeField = value
                    Me.RaisePropertyChanged("CommodityCode")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property CompanyName() As String
            Get
                Return Me.CompanyNameField
            End Get
            Set(ByVal value As String)
                If Not Object.ReferenceEquals(Me.CompanyNameField, value) Then
                    Me.CompanyNameField = value
                    Me.RaisePropertyChanged("CompanyName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property CustomerCode() As String
            Get
                Return Me.CustomerCodeField
            End Get
            Set(ByVal value As String)
                If Not Object.ReferenceEquals(Me.CustomerCodeField, value) Then
                    Me.CustomerCodeField = value
                    Me.RaisePropertyChanged("CustomerCode")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property DestinationCountryCode() As Global.SolsaDex.EvoTransactionProc.TypeISOCountryCodeA3
            Get
                Return Me.DestinationCountryCodeField
            End Get
            Set(ByVal value As Global.SolsaDex.EvoTransactionProc.TypeISOCountryCodeA3)
                ' Same value comparison as the Decimal and Date members: reassigning the current
                ' code raises nothing.
                If Not Me.DestinationCountryCodeField.Equals(value) Then
                    Me.DestinationCountryCodeField = value
                    Me.RaisePropertyChanged("DestinationCountryCode")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property DestinationPostal() As String
            Get
                Return Me.DestinationPostalField
            End Get
            Set(ByVal value As String)
                If Not Object.ReferenceEquals(Me.DestinationPostalField, value) Then
                    Me.DestinationPostalField = value
                    Me.RaisePropertyChanged("DestinationPostal")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is the first member with an explicit Order. Every member above it that has none is
        ''' written earlier, whatever its name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)> _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set(ByVal value As String)
                If Not Object.ReferenceEquals(Me.DescriptionField, value) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property

        ''' <summary>
        ''' DiscountAmount is written seventh among the ordered members, directly after Description,
        ''' and uses the same value-based Decimal comparison as BaseAmount.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)> _
        Public Property DiscountAmount() As Decimal
            Get
                Return Me.DiscountAmountField
            End Get
            Set(ByVal value As Decimal)
                If Not Me.DiscountAmountField.Equals(value) Then
                    Me.DiscountAmountField = value
                    Me.RaisePropertyChanged("DiscountAmount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)> _
        Public Property DutyAmount() As Decimal
            Get
                Return Me.DutyAmountField
            End Get
            Set(ByVal value As Decimal)
                If Not Me.DutyAmountField.Equals(value) Then
                    Me.DutyAmountField = value
                    Me.RaisePropertyChanged("DutyAmount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)> _
        Public Property FreightAmount() As Decimal
            Get
                Return Me.FreightAmountField
            End Get
            Set(ByVal value As Decimal)
                If Not Me.FreightAmountField.Equals(value) Then
                    Me.FreightAmountField = value
                    Me.RaisePropertyChanged("FreightAmount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)> _
        Public Property MiscHandlingAmount() As Decimal
            Get
                Return Me.MiscHandlingAmountField
            End Get
            Set(ByVal value As Decimal)
                If Not Me.MiscHandlingAmountField.Equals(value) Then
                    Me.MiscHandlingAmountField = value
                    Me.RaisePropertyChanged("MiscHandlingAmount")
                End If
            End Set
        End Property

        ''' <summary>
        ''' OrderDate defaults to Date.MinValue and is serialized with that value when left unset.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)> _
        Public Property OrderDate() As Date
            Get
                Return Me.OrderDateField
            End Get
            Set(ByVal value As Date)
                ' As with StartDate in ManagedBilling, a new date that differs only in Kind is not
                ' stored.
                If Not Me.OrderDateField.Equals(value) Then
                    Me.OrderDateField = value
                    Me.RaisePropertyChanged("OrderDate")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)> _
        Public Property OrderNumber() As String
            Get
                Return Me.OrderNumberField
            End Get
            Set(ByVal value As String)
                If Not Object.ReferenceEquals(Me.OrderNumberField, value) Then
                    Me.OrderNumberField = value
                    Me.RaisePropertyChanged("OrderNumber")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)> _
        Public Property RequesterName() As String
            Get
                Return Me.RequesterNameField
            End Get
            Set(ByVal value As String)
                If Not Object.ReferenceEquals(Me.RequesterNameField, value) Then
                    Me.RequesterNameField = value
                    Me.RaisePropertyChanged("RequesterName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)> _
        Public Property ShipFromPostalCode() As String
            Get
                Return Me.ShipFromPostalCodeField
            End Get
            Set(ByVal value As String)
                If Not Object.ReferenceEquals(Me.ShipFromPostalCodeField, value) Then
                    Me.ShipFromPostalCodeField = value
                    Me.RaisePropertyChanged("ShipFromPostalCode")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)> _
        Public Property ShipmentId() As String
            Get
                Return Me.ShipmentIdField
            End Get
            Set(ByVal value As String)
                If Not Object.ReferenceEquals(Me.ShipmentIdField, value) Then
                    Me.ShipmentIdField = value
                    Me.RaisePropertyChanged("ShipmentId")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)> _
        Public Property TaxExempt() As Global.SolsaDex.EvoTransactionProc.TaxExempt
            Get
                Return Me.TaxExemptField
            End Get
            Set(ByVal value As Global.SolsaDex.EvoTransactionProc.TaxExempt)
                ' Comparison is by identity. Changing a property inside the current TaxExempt or
                ' Tax object raises nothing on Level2Data; only assigning a different instance
                ' does.
                If Not Object.ReferenceEquals(Me.TaxExemptField, value) Then
                    Me.TaxExemptField = value
                    Me.RaisePropertyChanged("TaxExempt")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=17)> _
        Public Property Tax() As Global.SolsaDex.EvoTransactionProc.Tax
            Get
                Return Me.TaxField
            End Get
            Set(ByVal value As Global.SolsaDex.EvoTransactionProc.Tax)
                If Not Object.ReferenceEquals(Me.TaxField, value) Then
                    Me.TaxField = value
                    Me.RaisePropertyChanged("Tax")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own event and helper with no shared base type, so any change to
        ''' notification behavior has to be made in all four classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' PINlessDebitData uses a different contract namespace from the other three classes, so its
    ''' element is qualified differently in the XML. Both members lack an Order and serialize
    ''' alphabetically, BillPayServiceData before PayeeData.
    ''' </summary>
    <Serializable(), _
    System.Diagnostics.DebuggerStepThrough(), _
    System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
    Runtime.Serialization.DataContractAttribute(Name:="PINlessDebitData", Namespace:="http://schemas.evosnap.com/CWS/v2.0/Transactions")> _
    Public Class PINlessDebitData
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Both nested objects start as Nothing and are written as nil elements until assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private BillPayServiceDataField As Global.SolsaDex.EvoTransactionProc.BillPayServiceData

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PayeeDataField As Global.SolsaDex.EvoTransactionProc.PayeeData

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal Value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = Value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property BillPayServiceData() As Global.SolsaDex.EvoTransactionProc.BillPayServiceData
            Get
                Return Me.BillPayServiceDataField
            End Get
            Set(ByVal value As Global.SolsaDex.EvoTransactionProc.BillPayServiceData)
                ' Editing fields of the current BillPayServiceData in place raises no event here.
                ' Assign a new instance to notify listeners of this object.
                If Not Object.ReferenceEquals(Me.BillPayServiceDataField, value) Then
                    Me.BillPayServiceDataField = value
                    Me.RaisePropertyChanged("BillPayServiceData")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property PayeeData() As Global.SolsaDex.EvoTransactionProc.PayeeData
            Get
                Return Me.PayeeDataField
            End Get
            Set(ByVal value As Global.SolsaDex.EvoTransactionProc.PayeeData)
                ' PayeeData follows the same identity rule, so assigning the instance already held
                ' is ignored.
                If Not Object.ReferenceEquals(Me.PayeeDataField, value) Then
                    Me.PayeeDataField = value
                    Me.RaisePropertyChanged("PayeeData")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' HealthcareAmount has no Order and is written first. ClinicOtherAmount (1), DentalAmount (2),
    ''' PrescriptionAmount (3), VisionAmount (4) and IIASDesignation (5) follow in that sequence.
    ''' </summary>
    <Serializable(), _
    System.Diagnostics.DebuggerStepThrough(), _
    System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
    Runtime.Serialization.DataContractAttribute(Name:="IIASData", Namespace:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")> _
    Public Class IIASData
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' The five amounts are independent fields. Nothing here checks that the category amounts
        ''' sum to HealthcareAmount or rejects negative values.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private HealthcareAmountField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ClinicOtherAmountField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private DentalAmountField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private PrescriptionAmountField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private VisionAmountField As Decimal

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private IIASDesignationField As Global.SolsaDex.EvoTransactionProc.IIASDesignation

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal Value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = Value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property HealthcareAmount() As Decimal
            Get
                Return Me.HealthcareAmountField
            End Get
            Set(ByVal value As Decimal)
                ' On a fresh object, assigning 0 raises nothing because the field already holds 0.
                ' Assigning 25.50 stores it and raises "HealthcareAmount".
                If Not Me.HealthcareAmountField.Equals(value) Then
                    Me.HealthcareAmountField = value
                    Me.RaisePropertyChanged("HealthcareAmount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)> _
        Public Property ClinicOtherAmount() As Decimal
            Get
                Return Me.ClinicOtherAmountField
            End Get
            Set(ByVal value As Decimal)
                If Not Me.ClinicOtherAmountField.Equals(value) Then
                    Me.ClinicOtherAmountField = value
                    Me.RaisePropertyChanged("ClinicOtherAmount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
        Public Property DentalAmount() As Decimal
            Get
                Return Me.DentalAmountField
            End Get
            Set(ByVal value As Decimal)
                If Not Me.DentalAmountField.Equals(value) Then
                    Me.DentalAmountField = value
                    Me.RaisePropertyChanged("DentalAmount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
        Public Property PrescriptionAmount() As Decimal
            Get
                Return Me.PrescriptionAmountField
            End Get
            Set(ByVal value As Decimal)
                If Not Me.PrescriptionAmountField.Equals(value) Then
                    Me.PrescriptionAmountField = value
                    Me.RaisePropertyChanged("PrescriptionAmount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)> _
        Public Property VisionAmount() As Decimal
            Get
                Return Me.VisionAmountField
            End Get
            Set(ByVal value As Decimal)
                If Not Me.VisionAmountField.Equals(value) Then
                    Me.VisionAmountField = value
                    Me.RaisePropertyChanged("VisionAmount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)> _
        Public Property IIASDesignation() As Global.SolsaDex.EvoTransactionProc.IIASDesignation
            Get
                Return Me.IIASDesignationField
            End Get
            Set(ByVal value As Global.SolsaDex.EvoTransactionProc.IIASDesignation)
                ' IIASDesignation is compared by Equals like the amounts, so assigning its current
                ' value is ignored without notification.
                If Not Me.IIASDesignationField.Equals(value) Then
                    Me.IIASDesignationField = value
                    Me.RaisePropertyChanged("IIASDesignation")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called only from the setters above after a change has been stored. Subclasses can also
        ''' call it to announce members of their own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
