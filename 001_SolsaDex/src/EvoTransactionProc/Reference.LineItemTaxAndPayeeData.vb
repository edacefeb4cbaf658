' Defines the data contracts that carry line-item detail, tax breakdowns, tax exemption, managed
' billing installments and bill-pay payee information inside transaction messages, so instances
' can be read from and written to XML by the data contract serializer and also pass through binary
' serialization. Every class follows one pattern: a private backing field per value, a public
' DataMember property whose setter writes the field and then raises PropertyChanged only when the
' incoming value differs, and an ExtensionData slot for XML elements the contract does not
' declare. Classes nest through their properties: a LineItemDetail holds a Tax, and a Tax holds an
' array of ItemizedTax. No member validates ranges or needs calls in any order, and any
' combination of values, including none at all, is accepted.
Imports System.Runtime.Serialization

Namespace EvoTransactionProc
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LineItemDetail", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Partial Public Class LineItemDetail
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements the deserializer met but this contract does not declare, so reading a
        ''' message and writing the same object back keeps them; the NonSerialized mark leaves it
        ''' out of binary serialization, so that path drops them.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization of a stream that lacks this field succeed and
        ''' leave the field at its default, here zero; every field below marked the same way behaves
        ''' alike.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        ''' <summary>
        ''' String fields start as Nothing, so a line item read from a message that omits the
        ''' element returns Nothing from CommodityCode, and callers must allow for that before
        ''' calling string methods on it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CommodityCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DiscountAmountField As Decimal
        
        ''' <summary>
        ''' Boolean flags start as False, so an element that was omitted reads back exactly like one
        ''' sent as false.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DiscountIncludedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProductCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private QuantityField As Decimal
        
        ''' <summary>
        ''' Holds a reference to a separate Tax object rather than a copy, so changes made through
        ''' another reference to the same Tax are seen here without LineItemDetail raising any
        ''' event.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TaxField As Tax
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TaxIncludedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UnitOfMeasureField As TypeUnitOfMeasure
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UnitPriceField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UPCField As String
        
        ''' <summary>
        ''' Setting ExtensionData never raises PropertyChanged, unlike the DataMember properties,
        ''' and since it carries no DataMember it is never written as an element of its own.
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
        ''' Properties carry DataMember while fields carry OptionalField: the data contract
        ''' serializer reads and writes through these properties, whereas binary serialization works
        ''' on the fields directly.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return Me.AmountField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale, so with Amount holding
                ' 1.5, assigning 1.50 counts as equal, keeps the stored 1.5 with its original
                ' scale and raises nothing; assigning 1.51 stores the new value and raises
                ' PropertyChanged("Amount").
                If (Me.AmountField.Equals(value) <> true) Then
                    Me.AmountField = value
                    ' The event fires after the field is written, so a handler that reads Amount
                    ' sees the new value; the string must match the property name exactly for
                    ' listeners that look the property up by name.
                    Me.RaisePropertyChanged("Amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CommodityCode() As String
            Get
                Return Me.CommodityCodeField
            End Get
            Set
                ' Strings are compared by reference, not by content: assigning the same instance
                ' does nothing, but a different String object with the same characters, such as
                ' one built at run time, is stored and still raises PropertyChanged.
                If (Object.ReferenceEquals(Me.CommodityCodeField, value) <> true) Then
                    Me.CommodityCodeField = value
                    Me.RaisePropertyChanged("CommodityCode")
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DiscountAmount() As Decimal
            Get
                Return Me.DiscountAmountField
            End Get
            Set
                ' DiscountAmount and DiscountIncluded are stored independently; nothing here
                ' checks one against the other or against Amount.
                If (Me.DiscountAmountField.Equals(value) <> true) Then
                    Me.DiscountAmountField = value
                    Me.RaisePropertyChanged("DiscountAmount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DiscountIncluded() As Boolean
            Get
                Return Me.DiscountIncludedField
            End Get
            Set
                If (Me.DiscountIncludedField.Equals(value) <> true) Then
                    Me.DiscountIncludedField = value
                    Me.RaisePropertyChanged("DiscountIncluded")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProductCode() As String
            Get
                Return Me.ProductCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ProductCodeField, value) <> true) Then
                    Me.ProductCodeField = value
                    Me.RaisePropertyChanged("ProductCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Quantity() As Decimal
            Get
                Return Me.QuantityField
            End Get
            Set
                ' Quantity is Decimal, so a fractional value such as 2.5 is held exactly; there is
                ' no sign or range check, so zero or negative quantities are accepted and sent as
                ' given.
                If (Me.QuantityField.Equals(value) <> true) Then
                    Me.QuantityField = value
                    Me.RaisePropertyChanged("Quantity")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tax() As Tax
            Get
                Return Me.TaxField
            End Get
            Set
                ' Only assigning a different Tax object raises this event; editing Amount or Rate
                ' on the Tax already held raises that Tax object's own PropertyChanged, not this
                ' line item's.
                If (Object.ReferenceEquals(Me.TaxField, value) <> true) Then
                    Me.TaxField = value
                    Me.RaisePropertyChanged("Tax")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TaxIncluded() As Boolean
            Get
                Return Me.TaxIncludedField
            End Get
            Set
                If (Me.TaxIncludedField.Equals(value) <> true) Then
                    Me.TaxIncludedField = value
                    Me.RaisePropertyChanged("TaxIncluded")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UnitOfMeasure() As TypeUnitOfMeasure
            Get
                Return Me.UnitOfMeasureField
            End Get
            Set
                ' UnitOfMeasure is compared with Equals rather than by reference, so assigning a
                ' value equal to the current one raises nothing.
                If (Me.UnitOfMeasureField.Equals(value) <> true) Then
                    Me.UnitOfMeasureField = value
                    Me.RaisePropertyChanged("UnitOfMeasure")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UnitPrice() As Decimal
            Get
                Return Me.UnitPriceField
            End Get
            Set
                ' Amount is never computed from UnitPrice and Quantity, so a line with Quantity 3
                ' and UnitPrice 2.00 keeps whatever Amount the caller set, even if it is not 6.00.
                If (Me.UnitPriceField.Equals(value) <> true) Then
                    Me.UnitPriceField = value
                    Me.RaisePropertyChanged("UnitPrice")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Members without an Order are written first, sorted by ordinal name, then ordered members
        ''' follow; unordered, UPC would sort ahead of UnitOfMeasure because 'P' precedes 'n' in
        ''' ordinal comparison, so Order:=11 moves it to the end, after UnitPrice, and the
        ''' deserializer expects it there when reading.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Property UPC() As String
            Get
                Return Me.UPCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UPCField, value) <> true) Then
                    Me.UPCField = value
                    Me.RaisePropertyChanged("UPC")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' RaiseEvent with no handlers attached does nothing, so setters can raise this on objects
        ''' nobody is watching.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so other parts of this partial class and derived classes can raise change
        ''' notifications for members they add, through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ManagedBillingInstallments", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Partial Public Class ManagedBillingInstallments
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Amount and Count are independent values; the class neither derives one from the other
        ''' nor checks either against a total, so a Count of 0 with a nonzero Amount is accepted.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountField As Integer
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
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
        Public Property Count() As Integer
            Get
                Return Me.CountField
            End Get
            Set
                ' Integers compare by value, so setting Count to its current value, including 0 on
                ' a new object, raises no event.
                If (Me.CountField.Equals(value) <> true) Then
                    Me.CountField = value
                    Me.RaisePropertyChanged("Count")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TaxExempt", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Partial Public Class TaxExempt
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The field's type, IsTaxExempt, shares its name with the property that exposes it; the
        ''' setter compares by Equals, so assigning an equal value raises nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsTaxExemptField As IsTaxExempt
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TaxExemptNumberField As String
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsTaxExempt() As IsTaxExempt
            Get
                Return Me.IsTaxExemptField
            End Get
            Set
                If (Me.IsTaxExemptField.Equals(value) <> true) Then
                    Me.IsTaxExemptField = value
                    Me.RaisePropertyChanged("IsTaxExempt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TaxExemptNumber() As String
            Get
                Return Me.TaxExemptNumberField
            End Get
            Set
                ' No check ties TaxExemptNumber to IsTaxExempt, so either may be set without the
                ' other and both are sent as given.
                If (Object.ReferenceEquals(Me.TaxExemptNumberField, value) <> true) Then
                    Me.TaxExemptNumberField = value
                    Me.RaisePropertyChanged("TaxExemptNumber")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Tax", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Partial Public Class Tax
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        ''' <summary>
        ''' Rate and Amount are stored independently; Amount is never computed from Rate, so a Rate
        ''' of 0.08 with an Amount of 0 is kept exactly as set.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RateField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InvoiceNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemizedTaxesField() As ItemizedTax
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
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
        Public Property Rate() As Decimal
            Get
                Return Me.RateField
            End Get
            Set
                If (Me.RateField.Equals(value) <> true) Then
                    Me.RateField = value
                    Me.RaisePropertyChanged("Rate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Amount and Rate have no Order, so they are written first, then InvoiceNumber (2) and
        ''' ItemizedTaxes (3); without these values, ordinal sorting would place InvoiceNumber and
        ''' ItemizedTaxes between Amount and Rate.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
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
        
        ''' <summary>
        ''' The array starts as Nothing, so a Tax read from a message without itemized taxes needs a
        ''' Nothing check before For Each or indexing, which would otherwise throw.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property ItemizedTaxes() As ItemizedTax()
            Get
                Return Me.ItemizedTaxesField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged; writing an element in
                ' place, as in ItemizedTaxes(0) = x, or changing a property of an element raises
                ' nothing on this Tax, and nothing checks that the itemized amounts add up to
                ' Amount.
                If (Object.ReferenceEquals(Me.ItemizedTaxesField, value) <> true) Then
                    Me.ItemizedTaxesField = value
                    Me.RaisePropertyChanged("ItemizedTaxes")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ItemizedTax", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Partial Public Class ItemizedTax
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RateField As Decimal
        
        ''' <summary>
        ''' The field's type is TypeTaxType, and the setter below compares it by Equals, so
        ''' reassigning an equal value raises nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeField As TypeTaxType
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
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
        Public Property Rate() As Decimal
            Get
                Return Me.RateField
            End Get
            Set
                If (Me.RateField.Equals(value) <> true) Then
                    Me.RateField = value
                    Me.RaisePropertyChanged("Rate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets only escape the identifier; the property is still named Type, which is the
        ''' name passed to RaisePropertyChanged and the name the serializer uses for the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property [Type]() As TypeTaxType
            Get
                Return Me.TypeField
            End Get
            Set
                If (Me.TypeField.Equals(value) <> true) Then
                    Me.TypeField = value
                    Me.RaisePropertyChanged("Type")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BillPayServiceData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Partial Public Class BillPayServiceData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class and PayeeData use a different XML namespace from the five classes above, so
        ''' their elements are qualified differently when written even where names such as
        ''' CompanyName match.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompanyNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompanyAddressField As AddressInfo
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CompanyName() As String
            Get
                Return Me.CompanyNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CompanyNameField, value) <> true) Then
                    Me.CompanyNameField = value
                    Me.RaisePropertyChanged("CompanyName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 places CompanyAddress after CompanyName, which has no Order; sorted by name
        ''' alone it would come first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property CompanyAddress() As AddressInfo
            Get
                Return Me.CompanyAddressField
            End Get
            Set
                ' Editing fields on the AddressInfo already held raises nothing here; only
                ' assigning a different AddressInfo instance does.
                If (Object.ReferenceEquals(Me.CompanyAddressField, value) <> true) Then
                    Me.CompanyAddressField = value
                    Me.RaisePropertyChanged("CompanyAddress")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PayeeData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Partial Public Class PayeeData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompanyNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PhoneField As String
        
        ''' <summary>
        ''' The account number is kept as a string, so leading zeros and any separators arrive and
        ''' leave exactly as given, with no format check.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AccountNumberField As String
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CompanyName() As String
            Get
                Return Me.CompanyNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CompanyNameField, value) <> true) Then
                    Me.CompanyNameField = value
                    Me.RaisePropertyChanged("CompanyName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Phone() As String
            Get
                Return Me.PhoneField
            End Get
            Set
                ' Phone takes any string, including Nothing, with no format or length check.
                If (Object.ReferenceEquals(Me.PhoneField, value) <> true) Then
                    Me.PhoneField = value
                    Me.RaisePropertyChanged("Phone")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=2 writes AccountNumber after CompanyName and Phone; unordered, it would be
        ''' written first because it sorts ahead of both by name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property AccountNumber() As String
            Get
                Return Me.AccountNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AccountNumberField, value) <> true) Then
                    Me.AccountNumberField = value
                    Me.RaisePropertyChanged("AccountNumber")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
