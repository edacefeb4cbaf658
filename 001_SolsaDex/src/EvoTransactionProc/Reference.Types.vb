Namespace EvoTransactionProc
    
    ''' <summary>
    ''' Outcome of a transaction request. A decline comes back as Failure with the reason in
    ''' StatusMessage, not as a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Status", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Enum Status
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Successful = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Failure = 2
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CaptureState", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Enum CaptureState
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ReadyForCapture = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Captured = 2
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionState", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Enum TransactionState
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Authorized = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Captured = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Declined = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Returned = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Undone = 5
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeCardType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum TypeCardType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AmericanExpress = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Discover = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MasterCard = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Visa = 4
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CVResult", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum CVResult
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Resubmit", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum Resubmit
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrepaidCard", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum PrepaidCard
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeLevel3Added", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum TypeLevel3Added
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AddressResult", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum AddressResult
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CountryResult", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum CountryResult
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StateResult", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum StateResult
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PostalCodeResult", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum PostalCodeResult
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PhoneResult", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum PhoneResult
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CardholderNameResult", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum CardholderNameResult
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CityResult", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum CityResult
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AccountType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum AccountType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GoodsType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum GoodsType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeCardholderAuthenticationEntity", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum TypeCardholderAuthenticationEntity
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PINCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum PINCapability
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReadCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum ReadCapability
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CardholderAuthenticationCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum CardholderAuthenticationCapability
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PINMaxCharacters", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum PINMaxCharacters
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TerminalOperator", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum TerminalOperator
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TerminalOutputCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum TerminalOutputCapability
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ChargeType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum ChargeType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeTaxType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum TypeTaxType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeUnitOfMeasure", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum TypeUnitOfMeasure
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionCode", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum TransactionCode1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AdviceResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro")>  _
    Public Enum AdviceResponse
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CommercialCardResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro")>  _
    Public Enum CommercialCardResponse
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BillPayment", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro")>  _
    Public Enum BillPayment
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RequestCommercialCard", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro")>  _
    Public Enum RequestCommercialCard
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ExistingDebt", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro")>  _
    Public Enum ExistingDebt
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RequestACI", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro")>  _
    Public Enum RequestACI
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RequestAdvice", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro")>  _
    Public Enum RequestAdvice
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IndustryType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Enum IndustryType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MOTO = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Ecommerce = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Restaurant = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Retail = 4
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CustomerPresent", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum CustomerPresent
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Present = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotPresent = 2
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EntryMode", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum EntryMode
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Keyed = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Swiped = 2
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PartialApprovalSupportType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum PartialApprovalSupportType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Capable = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotCapable = 2
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionCode", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue")>  _
    Public Enum TransactionCode
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CardStatus", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue")>  _
    Public Enum CardStatus
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OperationType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue")>  _
    Public Enum OperationType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Activate = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BalanceTransfer = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Deactivate = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Reload = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UpdateStatus = 5
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SECCode", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking")>  _
    Public Enum SECCode
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ServiceType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking")>  _
    Public Enum ServiceType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking")>  _
    Public Enum TransactionType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ApplicationLocation", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum ApplicationLocation
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Unknown = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OnPremises = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OffPremises = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        HomeInternet = 4
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="HardwareType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum HardwareType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Unknown = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PC = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DialTerminal = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ElectronicCashRegister = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        InStoreController = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Mainframe = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ThirdPartyDeveloper = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        POSPort = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        POSPartner = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TicketMachine = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ATM = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ScripDevice = 12
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Telephone = 13
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        InitiatedCAT = 14
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        VirtualTerminal = 15
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MobileBanking = 16
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AdminTerminal = 17
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        HomeTerminal = 18
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FuelMachine = 19
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PersonalBanking = 20
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PublicUtility = 21
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Vending = 22
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SelfService = 23
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        VoiceResponseUnit = 24
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        InteractiveTV = 25
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PDA = 26
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CardDataOutputCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum CardDataOutputCapability
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        None = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MSWrite = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ICC = 3
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Interval", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum Interval
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Day = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Week = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Month = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Year = 4
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IIASDesignation", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum IIASDesignation
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IIASVerified = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IIASExempt = 2
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IsTaxExempt", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum IsTaxExempt
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Exempt = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotExemptTaxInfoNotProvided = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotExemptTaxInfoProvided = 3
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ResubmitReason", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Enum ResubmitReason
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeISOCountryCodeA3", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Enum TypeISOCountryCodeA3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeStateProvince", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Enum TypeStateProvince
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Base of the bankcard, stored-value and electronic-checking transaction data: the amount
    ''' asked for and when the request was made.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="TransactionData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StoredValueTransactionData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransactionData)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BankcardTransactionDataPro)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(ElectronicCheckingTransactionData))>  _
    Public Class TransactionData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The KnownType attributes on this class tell DataContractSerializer which subclasses may
        ''' appear where a TransactionData is declared. An instance of StoredValueTransactionData,
        ''' BankcardTransactionData, BankcardTransactionDataPro or ElectronicCheckingTransactionData
        ''' is written with an xsi:type naming its contract and read back as that subclass. A new
        ''' subclass must be added here, or serializing it through a TransactionData-typed member
        ''' fails. The extension field carries NonSerializedAttribute so that the Serializable
        ''' formatters skip it. Only the data-contract path fills it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalFieldAttribute matters only to the formatters that honor SerializableAttribute:
        ''' a stream without this field still deserializes, leaving Amount at its default of 0D.
        ''' DataContractSerializer ignores this attribute and goes by the DataMember on the property
        ''' instead.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        ''' <summary>
        ''' If TransactionDateTime is never assigned, it holds the DateTime default, the minimum
        ''' date with Kind Unspecified, and that value is what gets serialized. Nothing in this
        ''' class fills in the current time.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionDateTimeField As Date
        
        ''' <summary>
        ''' DataContractSerializer puts any elements it reads that this contract does not declare
        ''' into ExtensionData, and writes them out again when the same object is serialized. A
        ''' TransactionData received and then sent back keeps those elements. The setter raises no
        ''' PropertyChanged, and Browsable(false) hides the property from property grids.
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
        ''' With no Name given, the element is called Amount. DataContractSerializer writes the
        ''' members of each class in alphabetical order, base class first, so Amount comes before
        ''' TransactionDateTime and both come before any member a subclass adds. Renaming a property
        ''' changes both the element name and its place in the order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return Me.AmountField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. Suppose the field holds
                ' 10.0 and 10.00 is assigned: the two compare equal, so the field keeps 10.0 with
                ' one decimal place, no event is raised, and 10.0 is what gets serialized. Only a
                ' numerically different amount replaces the stored value.
                If (Me.AmountField.Equals(value) <> true) Then
                    Me.AmountField = value
                    Me.RaisePropertyChanged("Amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionDateTime() As Date
            Get
                Return Me.TransactionDateTimeField
            End Get
            Set
                ' DateTime.Equals compares ticks only and ignores Kind. Assigning a Utc value with
                ' the same ticks as the stored Local value leaves the Local value in place and
                ' raises no event. DataContractSerializer then writes it with a local offset
                ' rather than as UTC.
                If (Me.TransactionDateTimeField.Equals(value) <> true) Then
                    Me.TransactionDateTimeField = value
                    Me.RaisePropertyChanged("TransactionDateTime")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden PropertyChangedEvent field, which
        ''' RaisePropertyChanged reads. Each class in this namespace that implements
        ''' INotifyPropertyChanged declares its own event and helper, because none of them inherits
        ''' from another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The helper is Protected so that subclass setters can use it. It copies the delegate into
        ''' a local before the Nothing test. A handler removed on another thread between the test
        ''' and the call therefore cannot turn the call into a null invocation; the copy still
        ''' points at the old list.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run on the setter's own thread, before the setter returns. The field
                ' has already been assigned at that point, so an exception thrown by a handler
                ' leaves the new value stored and reaches the code that set the property.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The card to charge: its data as keyed or swiped, or only the inherited
    ''' PaymentAccountDataToken for a card already on file.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTenderData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BankcardTenderData
        Inherits TransactionTenderData
        
        ''' <summary>
        ''' Because DataMember's EmitDefaultValue is true by default, a CardData left as Nothing is
        ''' still sent, as an element marked nil, rather than being left out. That is the token-only
        ''' shape.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardDataField As CardData
        
        ''' <summary>
        ''' CardSecurityData is a separate object from CardData and can be present or absent
        ''' independently of it. This class does not require either one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardSecurityDataField As CardSecurityData
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardData() As CardData
            Get
                Return Me.CardDataField
            End Get
            Set
                ' The comparison is by reference. Only assigning a different CardData instance
                ' raises CardData here. Changing PAN on the CardData already held raises that
                ' object's own PropertyChanged, and nothing is raised on the tender. A listener
                ' watching the tender alone will miss edits made inside the card.
                If (Object.ReferenceEquals(Me.CardDataField, value) <> true) Then
                    Me.CardDataField = value
                    ' This class declares no RaisePropertyChanged, so the call resolves to the one
                    ' inherited from TransactionTenderData. That base helper must stay Protected
                    ' or Public for this setter to compile.
                    Me.RaisePropertyChanged("CardData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardSecurityData() As CardSecurityData
            Get
                Return Me.CardSecurityDataField
            End Get
            Set
                ' Assigning Nothing when the field is already Nothing, or assigning the same
                ' instance twice, raises no event. A new CardSecurityData whose CVData equals the
                ' old one's still counts as a change, because only references are compared.
                If (Object.ReferenceEquals(Me.CardSecurityDataField, value) <> true) Then
                    Me.CardSecurityDataField = value
                    Me.RaisePropertyChanged("CardSecurityData")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This class adds no members. Its contract name and the Bankcard/Pro namespace are what set it
    ''' apart: it goes on the wire with an xsi:type naming it, and carries the same CardData,
    ''' CardSecurityData and inherited members as BankcardTenderData.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTenderDataPro", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BankcardTenderDataPro
        Inherits BankcardTenderData
    End Class
    
    ''' <summary>
    ''' Card number and expiry (MMYY) as keyed, or the raw track text of a swipe.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="CardData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class CardData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in every class here, this field stores unrecognized elements between a read and a
        ''' later write. It is excluded from the Serializable formatters by NonSerialized.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Expire is a plain string, so a leading zero in the month survives; an Integer would drop
        ''' it. Nothing here checks its length, digits or format before it is sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExpireField As String
        
        ''' <summary>
        ''' PAN is also stored and sent exactly as assigned. There is no digit check, trimming,
        ''' masking or length test in this class, so spaces or dashes reach the service unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PANField As String
        
        ''' <summary>
        ''' The track fields are opaque text to this class. It does not parse them, check them
        ''' against PAN or Expire, or require that only one form of card data be filled in.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Track1DataField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Track2DataField As String
        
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
        ''' The elements are written in alphabetical order: Expire, PAN, Track1Data, Track2Data.
        ''' That happens to be the declaration order too. Adding a property named, for example,
        ''' CardholderName would place it first, whatever its position in the source.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Expire() As String
            Get
                Return Me.ExpireField
            End Get
            Set
                ' String setters compare references, not text. A PAN built separately with the
                ' same digits as the stored one is a different instance, so it is assigned and
                ' PropertyChanged fires even though nothing visible changed. Reassigning the same
                ' instance, or Nothing over Nothing, raises no event.
                If (Object.ReferenceEquals(Me.ExpireField, value) <> true) Then
                    Me.ExpireField = value
                    Me.RaisePropertyChanged("Expire")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PAN() As String
            Get
                Return Me.PANField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PANField, value) <> true) Then
                    Me.PANField = value
                    Me.RaisePropertyChanged("PAN")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Track1Data() As String
            Get
                Return Me.Track1DataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Track1DataField, value) <> true) Then
                    Me.Track1DataField = value
                    Me.RaisePropertyChanged("Track1Data")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Track2Data() As String
            Get
                Return Me.Track2DataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Track2DataField, value) <> true) Then
                    Me.Track2DataField = value
                    Me.RaisePropertyChanged("Track2Data")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is the same event-and-helper pair as in TransactionData, declared again because
        ''' CardData derives straight from Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' A handler that throws leaves the new value already stored. The exception reaches
                ' whoever set the property.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' CardSecurityData holds only CVData. Keeping it in its own object lets BankcardTenderData
    ''' send card data without a security value, or the reverse.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="CardSecurityData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class CardSecurityData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' CVData is a string, so leading zeros are kept. Like the fields of CardData, it is not
        ''' validated here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CVDataField As String
        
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
        Public Property CVData() As String
            Get
                Return Me.CVDataField
            End Get
            Set
                ' This uses reference comparison as in CardData: an equal but separately built
                ' string raises PropertyChanged again.
                If (Object.ReferenceEquals(Me.CVDataField, value) <> true) Then
                    Me.CVDataField = value
                    Me.RaisePropertyChanged("CVData")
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
    ''' StoredValueTenderData derives directly from TransactionTenderData, alongside
    ''' BankcardTenderData, and declares no members of its own. Only its contract name and the
    ''' StoredValue namespace distinguish it on the wire.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueTenderData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class StoredValueTenderData
        Inherits TransactionTenderData
    End Class
    
    ''' <summary>
    ''' This subclass adds nothing beyond a distinct contract name. It goes out with an xsi:type
    ''' naming it, and carries only what StoredValueTenderData and TransactionTenderData declare.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueBalanceTransferTenderData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class StoredValueBalanceTransferTenderData
        Inherits StoredValueTenderData
    End Class
    
    ''' <summary>
    ''' The activate variant is likewise empty. It differs from its base and from the
    ''' balance-transfer variant only in contract name, all three sharing the StoredValue namespace.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueActivateTenderData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class StoredValueActivateTenderData
        Inherits StoredValueTenderData
    End Class
    
    ''' <summary>
    ''' CheckData declares no data members, so every element of a received CheckData ends up in
    ''' ExtensionData. Code here cannot read or set check fields. A newly constructed CheckData
    ''' serializes as an empty element, and one read from a message is written back with its content
    ''' unchanged.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="CheckData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class CheckData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' This is the only storage CheckData has. Since it is NonSerialized, a CheckData passed
        ''' through a Serializable formatter loses everything it held.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TransactionSummaryData has the same shape as CheckData: its whole content lives in
    ''' ExtensionData. Summaries can be relayed, but not inspected, through this type. Unlike the
    ''' classes with data members, it has no PropertyChanged.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="TransactionSummaryData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class TransactionSummaryData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adjust has no data members, and it is the argument type of the Adjust operation. A freshly
    ''' constructed Adjust sends an empty element; only one read from a message carries anything,
    ''' held in ExtensionData.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Adjust", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class Adjust
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' As in CheckData, this field is Adjust's only state. Nothing here checks it before the
        ''' object is sent.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Return against an earlier transaction: its TransactionId and the amount to give back.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Return", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class [Return]
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' [Return] is bracketed because Return is a Visual Basic keyword. The contract name is
        ''' plain Return, so the brackets have no effect on the wire.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Amount defaults to 0D. A Return sent without setting it asks for a zero amount, since
        ''' this class does not require the property to be set.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AmountField As Decimal
        
        ''' <summary>
        ''' TransactionId is a string with no format check here. It is sent exactly as assigned, and
        ''' a Return left with Nothing sends a nil element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionIdField As String
        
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
        ''' The elements go out in alphabetical order, Amount then TransactionId, matching the
        ''' declaration order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return Me.AmountField
            End Get
            Set
                ' This follows the Decimal rule in TransactionData: an equal value with a
                ' different scale, such as 5.00 over 5.0, is neither stored nor announced, so the
                ' earlier scale is what gets serialized.
                If (Me.AmountField.Equals(value) <> true) Then
                    Me.AmountField = value
                    Me.RaisePropertyChanged("Amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionId() As String
            Get
                Return Me.TransactionIdField
            End Get
            Set
                ' Reference comparison again: an identical TransactionId in a new string instance
                ' raises PropertyChanged.
                If (Object.ReferenceEquals(Me.TransactionIdField, value) <> true) Then
                    Me.TransactionIdField = value
                    Me.RaisePropertyChanged("TransactionId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This class keeps its own copy of the helper because it derives from Object and shares no
        ''' base with the other contract classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Voids an authorization that has not been captured.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Undo", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class Undo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Undo carries nothing but TransactionId and the extension data. It has no amount, unlike
        ''' Return.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A TransactionId that is never set goes out as nil. Nothing in this class stops an Undo
        ''' from being sent without one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionIdField As String
        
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
                ' This setter raises the event on any new string instance and stays silent for the
                ' same instance or for Nothing over Nothing.
                If (Object.ReferenceEquals(Me.TransactionIdField, value) <> true) Then
                    Me.TransactionIdField = value
                    Me.RaisePropertyChanged("TransactionId")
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
    ''' Transaction processing contract. ConfigurationName is the contract named by the client
    ''' endpoint in the application configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions", ConfigurationName:="EvoTransactionProc.ICwsTransactionProcessing")>  _
    Public Interface ICwsTransactionProcessing
        
        ''' <summary>
        ''' Each Action must match the service's SOAP action text exactly. The "&amp; _" pieces join
        ''' into a single literal, so a split must not add or drop characters. Ping's Action and
        ''' ReplyAction sit under a different contract path from the other operations, so they must
        ''' not be changed to match the rest. Ping alone takes a single request object rather than a
        ''' session token.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/Ipc.General.WCF.Contracts.Common/IExternallyFacingStanda"& _ 
            "rdOperations/Ping", ReplyAction:="http://schemas.evosnap.com/Ipc.General.WCF.Contracts.Common/IExternallyFacingStanda"& _ 
            "rdOperations/PingResponse")>  _
        Function Ping(ByVal request As PingRequest) As PingResponse1
        
        ''' <summary>
        ''' WCF uses parameter names as element names in the request body. Renaming sessionToken,
        ''' transaction or any other parameter changes the message even though callers still
        ''' compile. Operations taking a full Transaction also take applicationProfileId,
        ''' merchantProfileId and workflowId, in that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/QueryAcco"& _ 
            "unt", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/QueryAcco"& _ 
            "untResponse")>  _
        Function QueryAccount(ByVal sessionToken As String, ByVal transaction As Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' Verify has the same five parameters as QueryAccount and returns one Response. Any
        ''' difference in behavior between the two comes from the service and the Action header, not
        ''' from the signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/Verify", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/VerifyRes"& _ 
            "ponse")>  _
        Function Verify(ByVal sessionToken As String, ByVal transaction As Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' Authorize shares that parameter list. A decline comes back as a Response, not as a
        ''' fault; how it is marked is described by the Status enum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/Authorize", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/Authorize"& _ 
            "Response")>  _
        Function Authorize(ByVal sessionToken As String, ByVal transaction As Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' Adjust works on an existing transaction through an Adjust object and takes no
        ''' merchantProfileId. The operation and its parameter type share the name Adjust, which
        ''' Visual Basic allows because one is an interface member and the other a type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/Adjust", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/AdjustRes"& _ 
            "ponse")>  _
        Function Adjust(ByVal sessionToken As String, ByVal differenceData As Adjust, ByVal applicationProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' AuthorizeAndCapture has the same parameters as Authorize. The Action string is the only
        ''' thing separating the two calls on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/Authorize"& _ 
            "AndCapture", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/Authorize"& _ 
            "AndCaptureResponse")>  _
        Function AuthorizeAndCapture(ByVal sessionToken As String, ByVal transaction As Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' ReturnUnlinked takes a whole Transaction and a merchantProfileId, whereas ReturnById
        ''' takes a [Return] that names the earlier transaction by TransactionId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/ReturnUnl"& _ 
            "inked", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/ReturnUnl"& _ 
            "inkedResponse")>  _
        Function ReturnUnlinked(ByVal sessionToken As String, ByVal transaction As Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' ReturnById passes the [Return] as differenceData, and has no merchantProfileId. The
        ''' brackets around the operation name are legal, since ReturnById is not a keyword, and
        ''' they change nothing in the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/ReturnByI"& _ 
            "d", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/ReturnByI"& _ 
            "dResponse")>  _
        Function [ReturnById](ByVal sessionToken As String, ByVal differenceData As [Return], ByVal applicationProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' Undo takes the Undo class, whose only data member is TransactionId, plus the application
        ''' profile and workflow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/Undo", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/UndoRespo"& _ 
            "nse")>  _
        Function Undo(ByVal sessionToken As String, ByVal differenceData As Undo, ByVal applicationProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' Capture handles one transaction through a Capture argument and returns a single
        ''' Response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/Capture", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/CaptureRe"& _ 
            "sponse")>  _
        Function Capture(ByVal sessionToken As String, ByVal differenceData As Capture, ByVal applicationProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' CaptureAll takes arrays of Capture and batch ids, the merchant profile and a forceClose
        ''' flag, and returns an array of Response. This interface does not require the two arrays
        ''' to be the same length or to line up by index.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/CaptureAl"& _ 
            "l", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/CaptureAl"& _ 
            "lResponse")>  _
        Function CaptureAll(ByVal sessionToken As String, ByVal differenceData() As Capture, ByVal batchIds() As String, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String, ByVal forceClose As Boolean) As Response()
        
        ''' <summary>
        ''' Despite its name, CaptureAllAsync is an ordinary blocking contract method with its own
        ''' Action. It takes the same parameters as CaptureAll but returns a single Response instead
        ''' of an array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/CaptureAl"& _ 
            "lAsync", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/CaptureAl"& _ 
            "lAsyncResponse")>  _
        Function CaptureAllAsync(ByVal sessionToken As String, ByVal differenceData() As Capture, ByVal batchIds() As String, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String, ByVal forceClose As Boolean) As Response
        
        ''' <summary>
        ''' CaptureSelective pairs an array of transactionIds with an array of Capture and returns
        ''' an array of Response. Unlike CaptureAll, it takes no merchantProfileId or forceClose.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/CaptureSe"& _ 
            "lective", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/CaptureSe"& _ 
            "lectiveResponse")>  _
        Function CaptureSelective(ByVal sessionToken As String, ByVal transactionIds() As String, ByVal differenceData() As Capture, ByVal applicationProfileId As String, ByVal workflowId As String) As Response()
        
        ''' <summary>
        ''' This is the blocking counterpart of CaptureSelective under a separate Action. Like
        ''' CaptureAllAsync, it returns one Response rather than an array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/CaptureSe"& _ 
            "lectiveAsync", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/CaptureSe"& _ 
            "lectiveAsyncResponse")>  _
        Function CaptureSelectiveAsync(ByVal sessionToken As String, ByVal transactionIds() As String, ByVal differenceData() As Capture, ByVal applicationProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' Acknowledge takes a bare transactionId string rather than a data-contract object, so no
        ''' TransactionId property is involved.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/Acknowled"& _ 
            "ge", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/Acknowled"& _ 
            "geResponse")>  _
        Function Acknowledge(ByVal sessionToken As String, ByVal transactionId As String, ByVal applicationProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' RequestTransaction takes only a session token, merchant profile and tender data, with no
        ''' application profile or workflow, and returns an array. When a subclass such as
        ''' BankcardTenderData is passed for tenderData, it is written with its xsi:type, and the
        ''' serializer accepts that only for types it knows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/RequestTr"& _ 
            "ansaction", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/RequestTr"& _ 
            "ansactionResponse")>  _
        Function RequestTransaction(ByVal sessionToken As String, ByVal merchantProfileId As String, ByVal tenderData As TransactionTenderData) As Response()
        
        ''' <summary>
        ''' ManageAccount has the five-parameter shape of Authorize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/ManageAcc"& _ 
            "ount", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/ManageAcc"& _ 
            "ountResponse")>  _
        Function ManageAccount(ByVal sessionToken As String, ByVal transaction As Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' ManageAccountById has the four-parameter shape of the id-based operations such as Undo,
        ''' taking a Manage object as differenceData.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/ManageAcc"& _ 
            "ountById", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/ManageAcc"& _ 
            "ountByIdResponse")>  _
        Function ManageAccountById(ByVal sessionToken As String, ByVal differenceData As Manage, ByVal applicationProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' Disburse again takes a full Transaction with application and merchant profiles and a
        ''' workflow id.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/Disburse", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/DisburseR"& _ 
            "esponse")>  _
        Function Disburse(ByVal sessionToken As String, ByVal transaction As Transaction, ByVal applicationProfileId As String, ByVal merchantProfileId As String, ByVal workflowId As String) As Response
        
        ''' <summary>
        ''' The parameter type here is Resubmit1, not the Resubmit enum declared in this namespace.
        ''' The operation's name matches that enum, but the argument is a different type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/Resubmit", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ICwsTransactionProcessing/ResubmitR"& _ 
            "esponse")>  _
        Function Resubmit(ByVal sessionToken As String, ByVal transaction As Resubmit1, ByVal applicationProfileId As String, ByVal workflowId As String) As Response
    End Interface
End Namespace
