Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace EvoDataServices
    
    ''' <summary>
    ''' VB name carries a trailing 1 so it can sit beside the IndustryType enum declared further
    ''' down, but the DataContract Name maps it back to IndustryType on the wire. The two are told
    ''' apart only by XML namespace: this one is the Transactions code list, the other the
    ''' ServiceInformation one. They are distinct CLR types even though both hold NotSet through
    ''' Retail as 0 to 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IndustryType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Enum IndustryType1
        
        ''' <summary>
        ''' With EnumMemberAttribute and no Value, the data contract serializer writes and reads the
        ''' member name as text, not the number. Renaming a member changes the XML sent and makes
        ''' the matching reply text fail to deserialize, while renumbering has no effect on the
        ''' wire.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' MOTO goes on the wire as the text MOTO, so its all-capitals spelling is part of the
        ''' contract. Respelling it as Moto would stop the received text from matching this member.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MOTO = 1
        
        ''' <summary>
        ''' Ecommerce is 2 here and 2 in IndustryType, so CType(CInt(IndustryType1.Ecommerce),
        ''' IndustryType) yields IndustryType.Ecommerce. The integer route works only while both
        ''' lists keep the same number for the same name.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Ecommerce = 2
        
        ''' <summary>
        ''' Restaurant keeps the value 3 in both industry lists. Inserting a member above it in only
        ''' one list would shift its number there and break integer conversion between the two
        ''' types, though the text on the wire would not change.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Restaurant = 3
        
        ''' <summary>
        ''' Retail is the highest member at 4, so a range test from 0 to 4 accepts exactly the named
        ''' values. An integer such as 5 cast into IndustryType1 compiles but has no member name,
        ''' and the serializer throws when it tries to write it.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Retail = 4
    End Enum
    
    ''' <summary>
    ''' Code list in the Bankcard transactions namespace. An IIAS value the server returns that is
    ''' not listed here makes deserialization of the whole reply throw rather than yield a default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IIASDesignation", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum IIASDesignation
        
        ''' <summary>
        ''' Because NotSet is the zero member, a field of this type that is never assigned still
        ''' holds a named value the serializer can write, rather than an unnamed number.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' IIASVerified (1) and IIASExempt (2) are the only non-zero members. For example, CType(3,
        ''' IIASDesignation) compiles, but writing that value throws because 3 has no name to send.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IIASVerified = 1
        
        ''' <summary>
        ''' Code that compares the XML text has to use the spelling IIASExempt, because the name
        ''' travels instead of the 2.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IIASExempt = 2
    End Enum
    
    ''' <summary>
    ''' Bankcard code list with four states. Both NotExempt members mean the same exemption outcome
    ''' and differ only in whether tax information was supplied, so code that only asks whether tax
    ''' applies has to treat 2 and 3 alike.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IsTaxExempt", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum IsTaxExempt
        
        ''' <summary>
        ''' NotSet (0) is separate from every real answer. A test such as value &lt;&gt;
        ''' IsTaxExempt.Exempt is also true for NotSet, so code that needs an explicit not-exempt
        ''' answer has to rule out 0 first.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' Exempt is the only member that means exempt, so a test for exemption compares against
        ''' this single value. Any other member, NotSet included, fails that test.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Exempt = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotExemptTaxInfoNotProvided = 2
        
        ''' <summary>
        ''' NotExemptTaxInfoProvided is the highest member at 3. A test such as value &gt;=
        ''' IsTaxExempt.NotExemptTaxInfoNotProvided selects both not-exempt states only as long as
        ''' no member is added above them.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotExemptTaxInfoProvided = 3
    End Enum
    
    ''' <summary>
    ''' Bankcard code list for an interval unit. NotSet (0) is the value any unassigned field
    ''' carries, so it stands apart from Day through Year.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Interval", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum Interval
        
        ''' <summary>
        ''' An Interval field that nothing assigns holds NotSet. Any code that turns the unit into a
        ''' length of time has to handle 0 before it reaches Day through Year.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' Day (1) through Year (4) are consecutive integers, while a week is seven days and a
        ''' month varies in length. The number therefore orders the units but cannot be used to
        ''' compute a span.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Day = 1
        
        ''' <summary>
        ''' Week sits between Day and Month by value. A comparison such as unit &gt; Interval.Day
        ''' selects Week, Month and Year and leaves out NotSet and Day.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Week = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Month = 3
        
        ''' <summary>
        ''' Year is the largest unit and the largest value. Casting 5 or more into Interval gives a
        ''' value with no name, and the serializer refuses to write it.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Year = 4
    End Enum
    
    ''' <summary>
    ''' ConfigurationName must equal the contract attribute of the client endpoint in the
    ''' application configuration file. Renaming either side without the other stops the channel
    ''' factory from finding the endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing", ConfigurationName:="EvoDataServices.IDataServicesBilling")>  _
    Public Interface IDataServicesBilling
        
        ''' <summary>
        ''' Action and ReplyAction are single strings joined with &amp; across lines. Only the
        ''' joined text counts, and it must match the service exactly or the call is rejected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "Summary", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "SummaryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(DataServicesUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "SummaryDataServicesUnavailableFaultFault", Name:="DataServicesUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices"),  _
         System.ServiceModel.FaultContractAttribute(GetType(BillingTransactionFailedFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "SummaryBillingTransactionFailedFaultFault", Name:="BillingTransactionFailedFault"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "SummaryExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "SummaryInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "SummaryAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Function QueryBillingEventSummary(ByVal sessionToken As String, ByVal queryBillingEventParameters As QueryBillingEventParameters, ByVal pagingParameters As PagingParameters) As BillingEventSummary()
        
        ''' <summary>
        ''' Same request shape and fault set as QueryBillingEventSummary, listed in a different
        ''' order. The order of FaultContract attributes has no effect.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "Detail", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "DetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "DetailInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(BillingTransactionFailedFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "DetailBillingTransactionFailedFaultFault", Name:="BillingTransactionFailedFault"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "DetailExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(DataServicesUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "DetailDataServicesUnavailableFaultFault", Name:="DataServicesUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing/IDataServicesBilling/QueryBillingEvent"& _ 
            "DetailAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/")>  _
        Function QueryBillingEventDetail(ByVal sessionToken As String, ByVal queryBillingEventParameters As QueryBillingEventParameters, ByVal pagingParameters As PagingParameters) As BillingEventDetail()
    End Interface
    
    ''' <summary>
    ''' Stored-value code list. NotSet is 0 and BarCode is 15. Any name the service sends that is
    ''' not among these members cannot be read into this enum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IdType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue")>  _
    Public Enum IdType
        
        ''' <summary>
        ''' IdType members run from 0 to 15 with no gaps, so Enum.IsDefined and a plain 0-to-15
        ''' range test accept the same set of values.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' PIN, PINEncrypted and PINEncryptedKeySerialNumber hold 1, 2 and 3 in a row. Code that
        ''' groups them by the range 1 to 3 depends on that order staying fixed.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PIN = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PINEncrypted = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PINEncryptedKeySerialNumber = 3
        
        ''' <summary>
        ''' PhoneNumber (4), DriversLicenseNumber (5) and EmailAddress (6) are sent as their names.
        ''' The exact spelling here is what the XML carries and what a reply must contain.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PhoneNumber = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DriversLicenseNumber = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        EmailAddress = 6
        
        ''' <summary>
        ''' BiometricAlgorithm (7) and BiometricMap (8) pair with RetinaAlg (13) and RetinaMap (14)
        ''' further down. The pairs are not adjacent by value, so no single range test picks out all
        ''' four.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BiometricAlgorithm = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BiometricMap = 8
        
        ''' <summary>
        ''' X509Certificate is sent with its digits exactly as spelled here. The text in a reply
        ''' must match it character for character to be read back as 9.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        X509Certificate = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Passphrase = 10
        
        ''' <summary>
        ''' Hash (11) sits between Passphrase (10) and PublicKey (12). Reordering these lines
        ''' without keeping the explicit numbers would change the integers but not the names on the
        ''' wire.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Hash = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PublicKey = 12
        
        ''' <summary>
        ''' RetinaAlg keeps the short Alg form, while BiometricAlgorithm spells the word out. Since
        ''' names travel as text, neither may be respelled to match the other.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RetinaAlg = 13
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RetinaMap = 14
        
        ''' <summary>
        ''' BarCode here is 15, while IdEntryMode has a member BarCodeReader at 13. They are members
        ''' of different lists with different values, and neither converts to the other.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BarCode = 15
    End Enum
    
    ''' <summary>
    ''' Stored-value operation code list, NotSet through UpdateStatus, 0 to 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OperationType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue")>  _
    Public Enum OperationType
        
        ''' <summary>
        ''' An OperationType field left unassigned holds NotSet, which is a named member and so
        ''' still serializes. Any code that dispatches on the operation has to decide what to do
        ''' with it.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' Activate (1) and Deactivate (3) are not adjacent, because BalanceTransfer (2) sits
        ''' between them. No contiguous range selects just the activation states.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Activate = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BalanceTransfer = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Deactivate = 3
        
        ''' <summary>
        ''' Reload (4) and UpdateStatus (5) end the list. Casting 6 or more into OperationType
        ''' yields a value with no name, which the serializer throws on.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Reload = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UpdateStatus = 5
    End Enum
    
    ''' <summary>
    ''' VB name has a trailing 1 because the ServiceInformation HardwareType below uses the plain
    ''' name. This one serializes as HardwareType in the Bankcard namespace. Both lists hold the
    ''' same 27 names with the same values, 0 to 26, yet they remain separate types bound to
    ''' different namespaces.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="HardwareType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum HardwareType1
        
        ''' <summary>
        ''' This NotSet and HardwareType.NotSet are both 0 but belong to separate types. Under
        ''' Option Strict, moving a value across needs a conversion such as CType(CInt(x),
        ''' HardwareType).
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' Unknown (1) is a real member, distinct from NotSet (0). A field holding Unknown was
        ''' assigned it, while NotSet is what a field nobody assigned still holds.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Unknown = 1
        
        ''' <summary>
        ''' Short all-capital names such as PC, ATM and PDA are sent exactly as spelled. Changing
        ''' their case would make replies carrying the old text unreadable into this enum.
        ''' </summary>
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
        
        ''' <summary>
        ''' POSPort (8) and POSPartner (9) share the POS prefix and differ only after it. A string
        ''' comparison on the prefix alone would match both.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        POSPort = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        POSPartner = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TicketMachine = 10
        
        ''' <summary>
        ''' ATM is 11 in both hardware lists. For example, [Enum].Parse(GetType(HardwareType),
        ''' HardwareType1.ATM.ToString()) and CType(11, HardwareType) both give HardwareType.ATM.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ATM = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ScripDevice = 12
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Telephone = 13
        
        ''' <summary>
        ''' InitiatedCAT keeps its upper-case suffix. Received text has to match this case exactly
        ''' for the value 14 to be read.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        InitiatedCAT = 14
        
        ''' <summary>
        ''' VirtualTerminal (15) and MobileBanking (16) keep the same numbers as in HardwareType.
        ''' That match is what lets an integer cast carry them between the two lists unchanged.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        VirtualTerminal = 15
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MobileBanking = 16
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AdminTerminal = 17
        
        ''' <summary>
        ''' AdminTerminal (17) and HomeTerminal (18) are adjacent here and in the ServiceInformation
        ''' list. Reordering either list alone would break that alignment.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        HomeTerminal = 18
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FuelMachine = 19
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PersonalBanking = 20
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PublicUtility = 21
        
        ''' <summary>
        ''' Vending (22) and SelfService (23) follow PublicUtility (21) with no gap. The explicit
        ''' numbers, not the line order, set each value, so moving a line without its number changes
        ''' nothing on the wire.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Vending = 22
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SelfService = 23
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        VoiceResponseUnit = 24
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        InteractiveTV = 25
        
        ''' <summary>
        ''' PDA closes the list at 26. Appending a member after it in only one of the two hardware
        ''' lists breaks the name-for-name, value-for-value match that integer conversion between
        ''' them relies on.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PDA = 26
    End Enum
    
    ''' <summary>
    ''' All four operations here share one fault set of nine types. Only their declaration order
    ''' differs. The contract is bound through ConfigurationName in the same way as the billing
    ''' contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS", ConfigurationName:="EvoDataServices.ITMSOperations")>  _
    Public Interface ITMSOperations
        
        ''' <summary>
        ''' The ReplyAction is split inside a word, with the final e on the next line. It and every
        ''' other split Action must be kept as one unbroken string when joined.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryBatch", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryBatchRespons"& _ 
            "e"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryBatchTMSVa"& _ 
            "lidationResultFaultFault", Name:="TMSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Fault"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryBatchInvalidToke"& _ 
            "nFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryBatchAuthentic"& _ 
            "ationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryBatchExpiredTok"& _ 
            "enFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSTransactionFailedFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryBatchTMST"& _ 
            "ransactionFailedFaultFault", Name:="TMSTransactionFailedFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSOperationNotSupportedFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryBatchTMSO"& _ 
            "perationNotSupportedFaultFault", Name:="TMSOperationNotSupportedFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryBatchTMSUnavail"& _ 
            "ableFaultFault", Name:="TMSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(DataServicesUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryBatchData"& _ 
            "ServicesUnavailableFaultFault", Name:="DataServicesUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSUnknownServiceKeyFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryBatchTMSU"& _ 
            "nknownServiceKeyFaultFault", Name:="TMSUnknownServiceKeyFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults")>  _
        Function QueryBatch(ByVal sessionToken As String, ByVal queryBatchParameters As QueryBatchParameters, ByVal pagingParameters As PagingParameters) As BatchDetailData()
        
        ''' <summary>
        ''' QueryTransactionFamilies declares the same nine fault types as the other TMS operations.
        ''' Each Action is the operation name followed by the fault name and the word Fault, and
        ''' each fault Namespace must match what the service sends. A fault whose detail matches
        ''' none of these declarations reaches the caller as an untyped FaultException, not a
        ''' FaultException of that type. TMSValidationResultFault uses a namespace ending in Fault,
        ''' while the other TMS faults end in Faults. The results come back as a FamilyDetail array
        ''' shaped by the same filter type and paging parameters that QueryTransactionsDetail and
        ''' QueryTransactionsSummary take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionFamilies", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionFamilies"& _ 
            "Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionF"& _ 
            "amiliesTMSValidationResultFaultFault", Name:="TMSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Fault"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionF"& _ 
            "amiliesExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionF"& _ 
            "amiliesInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionF"& _ 
            "amiliesAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSTransactionFailedFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionF"& _ 
            "amiliesTMSTransactionFailedFaultFault", Name:="TMSTransactionFailedFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionF"& _ 
            "amiliesTMSUnavailableFaultFault", Name:="TMSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(DataServicesUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionF"& _ 
            "amiliesDataServicesUnavailableFaultFault", Name:="DataServicesUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSUnknownServiceKeyFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionF"& _ 
            "amiliesTMSUnknownServiceKeyFaultFault", Name:="TMSUnknownServiceKeyFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults")>  _
        Function QueryTransactionFamilies(ByVal sessionToken As String, ByVal queryTransactionsParameters As QueryTransactionsParameters, ByVal pagingParameters As PagingParameters) As FamilyDetail()
        
        ''' <summary>
        ''' Besides the filter and paging, this operation takes a detail format and an
        ''' includeRelated flag. Because these travel as named elements, their position in the
        ''' signature and their names must stay as declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsDetail", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsDetail"& _ 
            "Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsDe"& _ 
            "tailTMSValidationResultFaultFault", Name:="TMSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Fault"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsDe"& _ 
            "tailTMSUnavailableFaultFault", Name:="TMSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSUnknownServiceKeyFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsDe"& _ 
            "tailTMSUnknownServiceKeyFaultFault", Name:="TMSUnknownServiceKeyFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(DataServicesUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsDe"& _ 
            "tailDataServicesUnavailableFaultFault", Name:="DataServicesUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsDe"& _ 
            "tailExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsDe"& _ 
            "tailInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsDe"& _ 
            "tailAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSTransactionFailedFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsDe"& _ 
            "tailTMSTransactionFailedFaultFault", Name:="TMSTransactionFailedFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults")>  _
        Function QueryTransactionsDetail(ByVal sessionToken As String, ByVal queryTransactionsParameters As QueryTransactionsParameters, ByVal transactionDetailFormat As TransactionDetailFormat, ByVal includeRelated As Boolean, ByVal pagingParameters As PagingParameters) As TransactionDetail()
        
        ''' <summary>
        ''' Same fault set as QueryTransactionsDetail. It takes includeRelated but no detail format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsSummary", ReplyAction:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsSummar"& _ 
            "yResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSUnknownServiceKeyFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsSu"& _ 
            "mmaryTMSUnknownServiceKeyFaultFault", Name:="TMSUnknownServiceKeyFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSValidationResultFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsSu"& _ 
            "mmaryTMSValidationResultFaultFault", Name:="TMSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Fault"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ExpiredTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsSu"& _ 
            "mmaryExpiredTokenFaultFault", Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(InvalidTokenFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsSu"& _ 
            "mmaryInvalidTokenFaultFault", Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AuthenticationFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsSu"& _ 
            "mmaryAuthenticationFaultFault", Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSTransactionFailedFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsSu"& _ 
            "mmaryTMSTransactionFailedFaultFault", Name:="TMSTransactionFailedFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults"),  _
         System.ServiceModel.FaultContractAttribute(GetType(DataServicesUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsSu"& _ 
            "mmaryDataServicesUnavailableFaultFault", Name:="DataServicesUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices"),  _
         System.ServiceModel.FaultContractAttribute(GetType(TMSUnavailableFault), Action:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/ITMSOperations/QueryTransactionsSu"& _ 
            "mmaryTMSUnavailableFaultFault", Name:="TMSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults")>  _
        Function QueryTransactionsSummary(ByVal sessionToken As String, ByVal queryTransactionsParameters As QueryTransactionsParameters, ByVal includeRelated As Boolean, ByVal pagingParameters As PagingParameters) As SummaryDetail()
    End Interface
    
    ''' <summary>
    ''' ServiceInformation counterpart of HardwareType1, with identical names and values 0 to 26. A
    ''' value read from one can be carried to the other only through its underlying integer or its
    ''' name, never by direct assignment under Option Strict.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="HardwareType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum HardwareType
        
        ''' <summary>
        ''' Members here are written in the ServiceInformation namespace. A field declared as
        ''' HardwareType1 cannot take this type's NotSet directly: the compiler requires a
        ''' conversion even though both are 0.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' Converting by name works in either direction. HardwareType1.Unknown.ToString() gives
        ''' Unknown, and [Enum].Parse over HardwareType with that text returns HardwareType.Unknown,
        ''' which is 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Unknown = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PC = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DialTerminal = 3
        
        ''' <summary>
        ''' ElectronicCashRegister (4) and InStoreController (5) have the same values as their
        ''' HardwareType1 twins, so CType(CInt(HardwareType1.InStoreController), HardwareType) lands
        ''' on this member.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ElectronicCashRegister = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        InStoreController = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Mainframe = 6
        
        ''' <summary>
        ''' ThirdPartyDeveloper is 7 in both lists. A value read from a service information reply
        ''' can be passed on as HardwareType1 by casting the integer 7.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ThirdPartyDeveloper = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        POSPort = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        POSPartner = 9
        
        ''' <summary>
        ''' TicketMachine (10) sits just before ATM (11). Because values and names match across both
        ''' lists, converting either by name or by integer gives the same result.
        ''' </summary>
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
        
        ''' <summary>
        ''' VirtualTerminal is 15 here. A caller holding this value and filling a field typed
        ''' HardwareType1 has to convert it explicitly; the compiler rejects direct assignment under
        ''' Option Strict.
        ''' </summary>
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
        
        ''' <summary>
        ''' PersonalBanking (20) and PublicUtility (21) are written by name. Their text, not the
        ''' integers, is what a reply carries and must match on the way back in.
        ''' </summary>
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
        
        ''' <summary>
        ''' InteractiveTV ends in two capitals. The wire text is InteractiveTV exactly, so a reply
        ''' spelling it any other way cannot be read into this enum.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        InteractiveTV = 25
        
        ''' <summary>
        ''' PDA is the last value, 26. An integer above 26 cast into HardwareType has no member
        ''' name, and the serializer throws rather than writing the number.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PDA = 26
    End Enum
    
    ''' <summary>
    ''' Stored-value entry mode code list, NotSet through BarCodeReader, 0 to 13.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IdEntryMode", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue")>  _
    Public Enum IdEntryMode
        
        ''' <summary>
        ''' NotSet (0) is what an unassigned IdEntryMode field holds. The named values run without
        ''' gaps up to 13, so a 0-to-13 range test matches Enum.IsDefined for this type.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' TrackData (1) and Keyed (2) come first among the real modes. Their integer values matter
        ''' only inside the program, because on the wire each is sent by name.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TrackData = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Keyed = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Internet = 3
        
        ''' <summary>
        ''' BlueTooth is spelled with a capital T in the middle. The wire text is BlueTooth exactly,
        ''' so a reply spelling it any other way cannot be read into this member.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BlueTooth = 4
        
        ''' <summary>
        ''' RFID (5) and NFC (8) are all capitals, and that case is part of the text sent. Changing
        ''' it would break reading replies that use the current spelling.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RFID = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Wireless = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Biometric = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NFC = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Transponder = 9
        
        ''' <summary>
        ''' ContactlessDevice (10) and ChipCapableDevice (11) are adjacent, so a range test from 10
        ''' to 11 selects both. That holds only while no member is inserted between them.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ContactlessDevice = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ChipCapableDevice = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ProviderIssued = 12
        
        ''' <summary>
        ''' BarCodeReader is the highest member at 13. Casting 14 or more into IdEntryMode yields a
        ''' value with no name, and the serializer refuses to write it.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BarCodeReader = 13
    End Enum
    
    ''' <summary>
    ''' ServiceInformation counterpart of IndustryType1. Both serialize under the name IndustryType
    ''' and differ only in XML namespace, so code crossing between service information and
    ''' transaction calls has to convert explicitly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IndustryType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum IndustryType
        
        ''' <summary>
        ''' NotSet is 0 here and in IndustryType1. An unassigned field of either type holds its own
        ''' NotSet, and moving one to the other still needs an explicit conversion.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' The same text MOTO names value 1 in both industry lists.
        ''' [Enum].Parse(GetType(IndustryType1), IndustryType.MOTO.ToString()) returns
        ''' IndustryType1.MOTO.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MOTO = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Ecommerce = 2
        
        ''' <summary>
        ''' Restaurant (3) matches the Transactions list by value.
        ''' CType(CInt(IndustryType.Restaurant), IndustryType1) gives IndustryType1.Restaurant.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Restaurant = 3
        
        ''' <summary>
        ''' Retail closes the list at 4, matching IndustryType1. A member appended to only one of
        ''' the two industry lists would have no counterpart to convert to in the other.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Retail = 4
    End Enum
End Namespace
