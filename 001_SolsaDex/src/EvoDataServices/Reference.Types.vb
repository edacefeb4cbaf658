Namespace EvoDataServices
    
    ''' <summary>
    ''' The serializer reads and writes these members by name, not by number, so the XML text is
    ''' NotSet, Successful or Failure. Renaming a member changes what goes over the wire;
    ''' renumbering one only changes the value code compares against. A name from the service that
    ''' is not listed here, or a number set in code that has no member, makes serialization of the
    ''' whole message throw instead of reaching the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Status", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Enum Status
        
        ''' <summary>
        ''' Zero is the default of any field of this type, so an object whose status was never
        ''' assigned holds NotSet and sends it as such. A test like status &lt;&gt; Successful
        ''' therefore counts NotSet along with Failure.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Successful = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Failure = 2
    End Enum
    
    ''' <summary>
    ''' The elements of QueryTransactionsParameters.CaptureStates take these values. Under that
    ''' class's rule, an array holding ReadyForCapture and Captured selects transactions in either
    ''' state, while an empty array does not filter on capture state at all.
    ''' </summary>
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
    
    ''' <summary>
    ''' Has six members numbered 0 to 5, each written by name. Captured is 2 here and also in
    ''' CaptureState, but the two are separate types. Converting by number does not carry over:
    ''' Declined (3) cast to CaptureState gives a value with no member, and the serializer refuses
    ''' to write it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionState", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Enum TransactionState
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' Authorized (1) and Captured (2) use the same numbers as ReadyForCapture (1) and Captured
        ''' (2) in CaptureState. Only the numbers match, not the names, so any conversion between
        ''' the two enums has to map each member explicitly.
        ''' </summary>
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
    
    ''' <summary>
    ''' Both this enum and ApplicationLocation1 below use the contract name ApplicationLocation, but
    ''' each sits in a different XML namespace. The serializer treats them as two types, so a value
    ''' of one cannot be assigned to a property typed with the other without a conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ApplicationLocation", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum ApplicationLocation
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Unknown = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OnPremises = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OffPremises = 3
        
        ''' <summary>
        ''' HomeInternet is the highest number here, 4. A cast of 5 or more gives a value the
        ''' serializer will not write, because only declared members with EnumMember can be
        ''' serialized.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        HomeInternet = 4
    End Enum
    
    ''' <summary>
    ''' Its members and numbers match ApplicationLocation one for one, NotSet 0 through HomeInternet
    ''' 4. So CType(CInt(ApplicationLocation.OffPremises), ApplicationLocation1) gives OffPremises
    ''' (3) again. That holds only while both lists stay in step.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ApplicationLocation", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum ApplicationLocation1
        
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
    
    ''' <summary>
    ''' None (1) and NotSet (0) are different answers. None is sent as the word None, while NotSet
    ''' is what a field holds when nobody assigned it. Code that reads None as "not set" mixes up
    ''' the two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CardDataOutputCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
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
    
    ''' <summary>
    ''' Declares the same four members and numbers as CardDataOutputCapability (0 NotSet, 1 None, 2
    ''' MSWrite, 3 ICC), under the Bankcard transaction namespace. A cast through Integer, as for
    ''' ApplicationLocation1, therefore lands on the same name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CardDataOutputCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum CardDataOutputCapability1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        None = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MSWrite = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ICC = 3
    End Enum
    
    ''' <summary>
    ''' NotSet is the only declared member, so it is the only value that can be sent or received.
    ''' Assigning another number, for example CType(1, CardholderAuthenticationCapability), makes
    ''' serialization throw because 1 has no EnumMember. A reply carrying any other name fails to
    ''' deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CardholderAuthenticationCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum CardholderAuthenticationCapability
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' After a successful read, a property of this type can only hold NotSet. Branching on it
    ''' therefore gives no information.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EncryptionType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum EncryptionType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' PINCapability1 further down carries the same contract name under the Bankcard transaction
    ''' namespace. Both declare only NotSet but remain separate types. Copying a value from an
    ''' object of one namespace to an object of the other needs a conversion, such as
    ''' CType(CInt(value), PINCapability1).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PINCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum PINCapability
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' This is an enum, not a count. No number of characters can be stored in it, only NotSet, and
    ''' a cast such as CType(4, PINMaxCharacters) makes the serializer reject the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PINMaxCharacters", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum PINMaxCharacters
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' ReadCapability1 is the matching type under the Bankcard transaction namespace; both accept
    ''' NotSet alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReadCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum ReadCapability
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' TerminalOperator1 under the Bankcard transaction namespace has the same single member,
    ''' NotSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TerminalOperator", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TerminalOperator
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' CardDataOutputCapability declares four members, but this type declares NotSet alone. Casting
    ''' MSWrite (2) or ICC (3) from that enum into this one produces a value the serializer will not
    ''' write.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TerminalOutputCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TerminalOutputCapability
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Its only member is NotSet. The same contract name appears again as TypeISOCountryCodeA31
    ''' under the Transactions namespace, a separate type that also declares only NotSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeISOCountryCodeA3", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TypeISOCountryCodeA3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' The country and state types each have a second declaration under the Transactions namespace,
    ''' but this one does not. It appears only once here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeISOLanguageCodeA3", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TypeISOLanguageCodeA3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' TypeStateProvince1 below is its counterpart under the Transactions namespace, and each
    ''' declares only NotSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeStateProvince", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TypeStateProvince
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Counterpart of CardholderAuthenticationCapability under the Bankcard transaction namespace.
    ''' CType(CInt(x), CardholderAuthenticationCapability1) maps the only member, 0, onto 0 here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CardholderAuthenticationCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum CardholderAuthenticationCapability1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Same single member as PINCapability; only the XML namespace differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PINCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum PINCapability1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Same single member as PINMaxCharacters, so it holds no count either.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PINMaxCharacters", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum PINMaxCharacters1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Counterpart of ReadCapability; NotSet is the only value either can take.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReadCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum ReadCapability1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Counterpart of TerminalOperator under the Bankcard transaction namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TerminalOperator", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum TerminalOperator1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Counterpart of TerminalOutputCapability; it has none of the four members
    ''' CardDataOutputCapability1 declares.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TerminalOutputCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum TerminalOutputCapability1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Appears only under the Bankcard transaction namespace and has no counterpart elsewhere here.
    ''' As with the other single-member enums, any value other than 0 stops serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AccountType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum AccountType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Declared once, under the Bankcard transaction namespace, with NotSet as its only member. An
    ''' unassigned field of this type is sent as NotSet rather than left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CustomerPresent", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum CustomerPresent
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Bankcard namespace only. A received message that names any entry mode other than NotSet
    ''' cannot be read into this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EntryMode", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum EntryMode
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Only NotSet is declared, so a request built through these types cannot state a goods type
    ''' other than NotSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GoodsType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum GoodsType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Only NotSet is declared. A cast of any other number fails when the request is written, not
    ''' when the property is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PartialApprovalSupportType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum PartialApprovalSupportType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Declared once; its single member means a request built through it always sends NotSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionCode", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum TransactionCode
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Bankcard namespace only, with NotSet as its single member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeCardholderAuthenticationEntity", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum TypeCardholderAuthenticationEntity
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' NotSet is its only member; no counterpart exists under another namespace here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeCardholderId", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard")>  _
    Public Enum TypeCardholderId
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Counterpart of TypeISOCountryCodeA3 under the Transactions namespace. The two take the same
    ''' single value but are not assignable to each other without a cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeISOCountryCodeA3", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Enum TypeISOCountryCodeA31
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Counterpart of TypeStateProvince under the Transactions namespace, with the same single
    ''' member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeStateProvince", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Enum TypeStateProvince1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Declared once, under the Transactions namespace, with only NotSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeISOCurrencyCodeA3", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions")>  _
    Public Enum TypeISOCurrencyCodeA3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' One of three enums under the electronic checking namespace. Like the other two, it declares
    ''' only NotSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SECCode", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking")>  _
    Public Enum SECCode
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Electronic checking namespace, with NotSet as its only member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ServiceType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking")>  _
    Public Enum ServiceType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Any code in this namespace that names TransactionType as a type gets this enum. Its only
    ''' member is NotSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking")>  _
    Public Enum TransactionType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Has no member for yes or no; NotSet is the only value it can carry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BooleanParameter", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS")>  _
    Public Enum BooleanParameter
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Declared once under the TMS data services namespace, with NotSet as its only member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReconciliationState", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS")>  _
    Public Enum ReconciliationState
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' This is the type of the transactionDetailFormat argument of
    ''' TMSOperationsClient.QueryTransactionsDetail. Since NotSet is its only member, each call
    ''' through that method sends NotSet unless a cast forces another number, which the serializer
    ''' then refuses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransactionDetailFormat", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS")>  _
    Public Enum TransactionDetailFormat
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Which transactions a query returns: those in the listed capture states, of the listed
    ''' merchant profiles and services, made within the date range (UTC). An empty list does not
    ''' filter.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="QueryTransactionsParameters", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class QueryTransactionsParameters
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this field out of serialization by formatters that honour
        ''' SerializableAttribute. Elements the data contract serializer did not recognise therefore
        ''' survive a data contract round trip, but not a copy made by such a formatter.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter honouring SerializableAttribute read an older stream that
        ''' lacks this field, leaving it Nothing. The data contract serializer ignores this
        ''' attribute and goes by DataMember on the property.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaptureStatesField As CaptureState()
        
        ''' <summary>
        ''' Nothing is written as a nil element, while an empty array is written as an element with
        ''' no items, so the two are distinct in the request. The class rule that an empty list does
        ''' not filter covers the empty array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MerchantProfileIdsField As String()
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceIdsField As String()
        
        ''' <summary>
        ''' Holds a reference to a DateRange. The same DateRange object can be shared by several
        ''' parameter objects, and a change to its dates then shows in every one of them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionDateRangeField As DateRange
        
        ''' <summary>
        ''' The data contract serializer fills this with elements it found but could not map to a
        ''' data member, and writes them back when the object is serialized again. Setting it raises
        ''' no PropertyChanged. Browsable(false) keeps it out of property grids and out of grid
        ''' columns built from TypeDescriptor.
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
        ''' The serializer goes through this property, not the field, so the setter also runs during
        ''' deserialization. On an object the serializer has just created, no handler is attached
        ''' yet, so nothing is raised then.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CaptureStates() As CaptureState()
            Get
                Return Me.CaptureStatesField
            End Get
            Set
                ' The array reference is compared, not its contents. Assigning the same array
                ' again raises nothing, and CaptureStates(0) = CaptureState.Captured changes what
                ' is sent without notifying any listener. Assigning a new array both changes the
                ' value and raises PropertyChanged.
                If (Object.ReferenceEquals(Me.CaptureStatesField, value) <> true) Then
                    Me.CaptureStatesField = value
                    Me.RaisePropertyChanged("CaptureStates")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each id is sent as given; nothing here trims, checks for duplicates or rejects empty
        ''' strings.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MerchantProfileIds() As String()
            Get
                Return Me.MerchantProfileIdsField
            End Get
            Set
                ' The reference test applies to the array, not to the strings in it. A new array
                ' {"A"} replacing another {"A"} still counts as a change and raises
                ' PropertyChanged.
                If (Object.ReferenceEquals(Me.MerchantProfileIdsField, value) <> true) Then
                    Me.MerchantProfileIdsField = value
                    Me.RaisePropertyChanged("MerchantProfileIds")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rules as MerchantProfileIds: compared by array reference, with Nothing sent as nil
        ''' and an empty array as an element with no items.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceIds() As String()
            Get
                Return Me.ServiceIdsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceIdsField, value) <> true) Then
                    Me.ServiceIdsField = value
                    Me.RaisePropertyChanged("ServiceIds")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Setting StartDateTime or EndDateTime on the held DateRange raises PropertyChanged on
        ''' that DateRange only, not here. A listener on this object sees only the replacement of
        ''' the whole range.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionDateRange() As DateRange
            Get
                Return Me.TransactionDateRangeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TransactionDateRangeField, value) <> true) Then
                    Me.TransactionDateRangeField = value
                    Me.RaisePropertyChanged("TransactionDateRange")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Implements ties this event to INotifyPropertyChanged, so data binding that subscribes
        ''' through the interface uses the same handler list. VB keeps the list in the hidden field
        ''' PropertyChangedEvent, which RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for its own properties. The name must
        ''' match a property exactly, because binding matches by string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local before the test means a handler removed on another
            ' thread between the test and the call cannot cause a NullReferenceException. The
            ' handlers in the copy still run.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that called the setter, after the field
                ' already holds the new value, so a handler reading the property sees the new
                ' value. An exception thrown by a handler leaves the setter with the value already
                ' stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Both ends are plain Date values with no empty state, so a range never assigned still sends
    ''' both ends as Date.MinValue. The serializer writes a Date of Kind Utc with a trailing Z, a
    ''' Local one with the machine's offset and an Unspecified one with neither. That is why the UTC
    ''' rule of the query depends on the Kind the caller sets.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="DateRange", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class DateRange
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A binary stream from a type without this field leaves it at Date.MinValue, which is the
        ''' same value an unassigned range sends.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndDateTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StartDateTimeField As Date
        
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
        Public Property EndDateTime() As Date
            Get
                Return Me.EndDateTimeField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind. Assigning a Utc value with the
                ' same ticks as a stored Local one counts as no change: the field keeps the old
                ' Kind, and that Kind decides how the serializer writes it.
                If (Me.EndDateTimeField.Equals(value) <> true) Then
                    Me.EndDateTimeField = value
                    Me.RaisePropertyChanged("EndDateTime")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here keeps StartDateTime at or before EndDateTime. Either order is stored and
        ''' sent as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StartDateTime() As Date
            Get
                Return Me.StartDateTimeField
            End Get
            Set
                ' The same tick-only comparison as EndDateTime applies. To change only the Kind,
                ' assign a value with different ticks first or replace the whole DateRange.
                If (Me.StartDateTimeField.Equals(value) <> true) Then
                    Me.StartDateTimeField = value
                    Me.RaisePropertyChanged("StartDateTime")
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
    ''' Zero-based page number and the number of records on a page.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="PagingParameters", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class PagingParameters
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A freshly created instance has Page 0 and PageSize 0, and sends both unless they are
        ''' assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PageField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PageSizeField As Integer
        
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
        ''' With zero-based numbering, Page 2 with PageSize 50 covers records 100 through 149, since
        ''' 2 * 50 records come before it. Page 0 is the first page, not an unset value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Page() As Integer
            Get
                Return Me.PageField
            End Get
            Set
                ' Integer equality: assigning the current number again stores nothing and raises
                ' nothing.
                If (Me.PageField.Equals(value) <> true) Then
                    Me.PageField = value
                    Me.RaisePropertyChanged("Page")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Zero, negative or very large sizes are stored and sent as given; this class does not
        ''' reject any of them.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PageSize() As Integer
            Get
                Return Me.PageSizeField
            End Get
            Set
                If (Me.PageSizeField.Equals(value) <> true) Then
                    Me.PageSizeField = value
                    Me.RaisePropertyChanged("PageSize")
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
    ''' QueryTransactionsSummary returns an array of these. Each element wraps one
    ''' TransactionInformation, and that value is Nothing when the reply leaves the element out.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="SummaryDetail", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class SummaryDetail
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionInformationField As TransactionInformation
        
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
        ''' The reference comparison means edits made inside the held TransactionInformation notify
        ''' nothing here. Only assigning a different object raises PropertyChanged.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Every field is text. Expire is a String, so its format is whatever the service sent, and
    ''' nothing here parses or checks it.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BankcardData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BankcardData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardholderNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExpireField As String
        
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
        Public Property CardType() As String
            Get
                Return Me.CardTypeField
            End Get
            Set
                ' Strings compare by reference here, not by text. Assigning a different String
                ' instance with the same characters still stores it and raises PropertyChanged, so
                ' handlers can run without any visible change.
                If (Object.ReferenceEquals(Me.CardTypeField, value) <> true) Then
                    Me.CardTypeField = value
                    Me.RaisePropertyChanged("CardType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardholderName() As String
            Get
                Return Me.CardholderNameField
            End Get
            Set
                ' Nothing here masks or shortens the name; it is stored and bound as received.
                If (Object.ReferenceEquals(Me.CardholderNameField, value) <> true) Then
                    Me.CardholderNameField = value
                    Me.RaisePropertyChanged("CardholderName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Expire() As String
            Get
                Return Me.ExpireField
            End Get
            Set
                ' Nothing here converts the value to a Date. Code that needs a month and year must
                ' parse the string itself and handle Nothing or an empty value.
                If (Object.ReferenceEquals(Me.ExpireField, value) <> true) Then
                    Me.ExpireField = value
                    Me.RaisePropertyChanged("Expire")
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
    ''' Tender class (e.g. Bankcard) and the kind of request (e.g. AuthorizeAndCapture,
    ''' ReturnById) a transaction came from.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="TransactionClassTypePair", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class TransactionClassTypePair
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionClassField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransactionTypeField As String
        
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
        ''' Holds the tender class as free text, not as an enum. A value this code does not know
        ''' cannot break deserialization; it simply arrives as a string.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionClass() As String
            Get
                Return Me.TransactionClassField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TransactionClassField, value) <> true) Then
                    Me.TransactionClassField = value
                    Me.RaisePropertyChanged("TransactionClass")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This String property shares its name with the enum TransactionType declared above. It
        ''' never holds a value of that enum; it holds whatever request name the service sent, such
        ''' as ReturnById.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransactionType() As String
            Get
                Return Me.TransactionTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TransactionTypeField, value) <> true) Then
                    Me.TransactionTypeField = value
                    Me.RaisePropertyChanged("TransactionType")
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
    ''' Declares no data members, so everything the service sends in such an element ends up in
    ''' ExtensionData. QueryBatch can return an array of these, and code can count its elements but
    ''' read no field through this class.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BatchDetailData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BatchDetailData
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
    ''' Has the same member-less shape as BatchDetailData, so the content of each element stays in
    ''' ExtensionData.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicCheckData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ElectronicCheckData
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
    ''' Declares no data members. An instance created in code serializes as an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class StoredValueData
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
    ''' This is the filter argument of QueryBatch. With no members, an instance created in code
    ''' serializes as an empty element, so no batch filter can be expressed through it. An instance
    ''' read from the service sends back whatever its ExtensionData holds.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="QueryBatchParameters", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class QueryBatchParameters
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
    ''' Declares no data members; the service's content for it stays in ExtensionData.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BillingEventDetail", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BillingEventDetail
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
    ''' Same member-less shape as BillingEventDetail.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BillingEventSummary", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BillingEventSummary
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
    ''' None of the four TMSOperationsClient methods here takes this type. With no members, a new
    ''' instance carries nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="QueryBillingEventParameters", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class QueryBillingEventParameters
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
    ''' Declares no data members; anything sent under this element stays in ExtensionData and is
    ''' written back unchanged.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Addendum", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class Addendum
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
    ''' Holds no readable fields. An instance created in code serializes as an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="AlternativeMerchantData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class AlternativeMerchantData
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
    ''' Has no Date member of its own. Any date and time the service sends under this element is
    ''' reachable only through ExtensionData.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ServiceTransactionDateTime", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ServiceTransactionDateTime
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
    ''' Declares no data members, so a request built in code cannot fill any customer field through
    ''' this class.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="TransactionCustomerData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class TransactionCustomerData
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
    ''' Same member-less shape; content is kept only as extension data.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="TransactionReportingData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class TransactionReportingData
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
    ''' Declared under the Bankcard transaction namespace. CardData1 below uses the same contract
    ''' name under the StoredValue namespace, and the two are unrelated types.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="CardData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class CardData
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
    ''' Bankcard counterpart of CardSecurityData1. Neither declares a member, so neither can carry
    ''' security values that code can set.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="CardSecurityData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class CardSecurityData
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
    ''' Declares no data members; an instance created in code serializes as an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="EcommerceSecurityData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class EcommerceSecurityData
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
    ''' Member-less, like the other Bankcard types above.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="InternetTransactionData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class InternetTransactionData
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
    ''' Same contract name as CardData but under the StoredValue namespace. The serializer tells
    ''' them apart by namespace alone, so one cannot stand in for the other.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="CardData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class CardData1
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
    ''' StoredValue counterpart of CardSecurityData, separated from it only by namespace.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="CardSecurityData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class CardSecurityData1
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
    ''' Declares no data members; received content stays in ExtensionData.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ConsumerIdentification", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ConsumerIdentification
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
    ''' Member-less StoredValue type; a new instance sends nothing inside its element.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="VirtualCardData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class VirtualCardData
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
    ''' The only class here under the electronic checking namespace. It declares no members, so
    ''' check details are reachable only through ExtensionData.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="CheckData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class CheckData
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
    ''' Declares nothing beyond its base, so it carries exactly the base's data members. Its own
    ''' contract name and namespace are what mark an instance as this subtype when it is written or
    ''' read.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTransaction", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BankcardTransaction
        Inherits Transaction
    End Class
    
    ''' <summary>
    ''' Sits in the chain Transaction, BankcardTransaction, then this class. Since neither subclass
    ''' adds members, an instance holds the same data members as Transaction and differs only in the
    ''' contract name written for it.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTransactionPro", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BankcardTransactionPro
        Inherits BankcardTransaction
    End Class
    
    ''' <summary>
    ''' Adds no members to Transaction. Its contract name and electronic checking namespace alone
    ''' distinguish it.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicCheckingTransaction", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ElectronicCheckingTransaction
        Inherits Transaction
    End Class
    
    ''' <summary>
    ''' Adds no members to Transaction; only its StoredValue contract name sets it apart.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueTransaction", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class StoredValueTransaction
        Inherits Transaction
    End Class
    
    ''' <summary>
    ''' Adds nothing to BankcardTransactionData. Only its contract name, under the Bankcard Pro
    ''' namespace, differs from the base.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTransactionDataPro", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BankcardTransactionDataPro
        Inherits BankcardTransactionData
    End Class
    
    ''' <summary>
    ''' Adds no members to TransactionData; it exists only under its StoredValue contract name.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueTransactionData", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class StoredValueTransactionData
        Inherits TransactionData
    End Class
    
    ''' <summary>
    ''' Declares no members of its own, so everything it carries comes from Response. Code that
    ''' tests the runtime type with TypeOf can still tell it from other Response subclasses.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTransactionResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BankcardTransactionResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Derives from BankcardTransactionResponse without adding members. A TypeOf check against
    ''' BankcardTransactionResponse is also true for this class.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BankcardTransactionResponsePro", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BankcardTransactionResponsePro
        Inherits BankcardTransactionResponse
    End Class
    
    ''' <summary>
    ''' A second Bankcard subclass of Response, alongside BankcardTransactionResponse but unrelated
    ''' to it. A TypeOf test for one does not match the other.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BankcardCaptureResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BankcardCaptureResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Derives from BankcardCaptureResponse and adds nothing, so a TypeOf test for
    ''' BankcardCaptureResponse also matches it.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BankcardCaptureResponsePro", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/Bankcard/Pro"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BankcardCaptureResponsePro
        Inherits BankcardCaptureResponse
    End Class
    
    ''' <summary>
    ''' Electronic checking subclass of Response with no members of its own.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicCheckingTransactionResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ElectronicCheckingTransactionResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Capture counterpart of ElectronicCheckingTransactionResponse; both derive directly from
    ''' Response.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicCheckingCaptureResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/ElectronicChecking"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ElectronicCheckingCaptureResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' StoredValue subclass of Response, adding no members.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueTransactionResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class StoredValueTransactionResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Derives directly from Response, not from StoredValueTransactionResponse, so a TypeOf test
    ''' for that class does not match it.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="StoredValueCaptureResponse", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/Transactions/StoredValue"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class StoredValueCaptureResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Has no members. Whatever detail the service sends with this fault can be reached only
    ''' through ExtensionData.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class AuthenticationFault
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
    ''' Member-less. Code can tell this fault from the others only by its type, not by any field.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ExpiredTokenFault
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
    ''' Declares no data members. Like ExpiredTokenFault, it can be told apart only by its type.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class InvalidTokenFault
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
    ''' Member-less type under the data services namespace; its content is kept as extension data.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="DataServicesUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class DataServicesUnavailableFault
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
    ''' Billing namespace type with no members; its detail stays in ExtensionData.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BillingTransactionFailedFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/Billing"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BillingTransactionFailedFault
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
    ''' One of the member-less types under the TMS faults namespace; only its type identifies it.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="TMSOperationNotSupportedFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class TMSOperationNotSupportedFault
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
    ''' Has no members; any detail the service adds is held only as extension data.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="TMSTransactionFailedFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class TMSTransactionFailedFault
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
    ''' Has no members of its own; code can tell it apart only by its type.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="TMSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class TMSUnavailableFault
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
    ''' Member-less, like the other TMS types here.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="TMSUnknownServiceKeyFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Faults"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class TMSUnknownServiceKeyFault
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
    
    <System.Runtime.Serialization.DataContractAttribute(Name:="TMSValidationResultFault", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/DataServices/TMS/Fault"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class TMSValidationResultFault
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
    ''' Client of the transaction management (TMS) queries. Each call forwards to the channel; after
    ''' a communication error the client is faulted and must be aborted, not reused.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class TMSOperationsClient
        Inherits System.ServiceModel.ClientBase(Of SolsaDex.EvoDataServices.ITMSOperations)
        Implements SolsaDex.EvoDataServices.ITMSOperations
        
        ''' <summary>
        ''' Reads the endpoint configured for the ITMSOperations contract from the application
        ''' configuration. If there is no such endpoint, or more than one without a name given,
        ''' creating the client throws InvalidOperationException.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element whose name matches, and takes both its binding and its
        ''' address from that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding of the named endpoint but replaces its address. The string is parsed
        ''' into an EndpointAddress, so a malformed URI throws UriFormatException here rather than
        ''' at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, except the address is already built, so any identity or headers
        ''' set on the EndpointAddress go along with it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration: the binding and address given in code decide everything. This
        ''' form still works where the configuration has no matching endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Channel creates and opens the underlying channel on first use, so the first call also
        ''' pays for connection setup. The call blocks until the reply arrives or the operation
        ''' times out with a TimeoutException.
        ''' </summary>
        Public Function QueryBatch(ByVal sessionToken As String, ByVal queryBatchParameters As SolsaDex.EvoDataServices.QueryBatchParameters, ByVal pagingParameters As SolsaDex.EvoDataServices.PagingParameters) As SolsaDex.EvoDataServices.BatchDetailData() Implements SolsaDex.EvoDataServices.ITMSOperations.QueryBatch
            ' The session token is passed on unchanged. An array left out of the reply comes back
            ' as Nothing rather than as an empty array, so callers should handle both.
            Return MyBase.Channel.QueryBatch(sessionToken, queryBatchParameters, pagingParameters)
        End Function
        
        ''' <summary>
        ''' Takes the same QueryTransactionsParameters and PagingParameters as the detail and
        ''' summary queries, so one filter object can serve all three. It is serialized at call
        ''' time, so later changes to it affect only later calls.
        ''' </summary>
        Public Function QueryTransactionFamilies(ByVal sessionToken As String, ByVal queryTransactionsParameters As SolsaDex.EvoDataServices.QueryTransactionsParameters, ByVal pagingParameters As SolsaDex.EvoDataServices.PagingParameters) As SolsaDex.EvoDataServices.FamilyDetail() Implements SolsaDex.EvoDataServices.ITMSOperations.QueryTransactionFamilies
            Return MyBase.Channel.QueryTransactionFamilies(sessionToken, queryTransactionsParameters, pagingParameters)
        End Function
        
        ''' <summary>
        ''' With TransactionDetailFormat as declared, transactionDetailFormat can only be NotSet.
        ''' includeRelated and the paging object are sent as given.
        ''' </summary>
        Public Function QueryTransactionsDetail(ByVal sessionToken As String, ByVal queryTransactionsParameters As SolsaDex.EvoDataServices.QueryTransactionsParameters, ByVal transactionDetailFormat As SolsaDex.EvoDataServices.TransactionDetailFormat, ByVal includeRelated As Boolean, ByVal pagingParameters As SolsaDex.EvoDataServices.PagingParameters) As SolsaDex.EvoDataServices.TransactionDetail() Implements SolsaDex.EvoDataServices.ITMSOperations.QueryTransactionsDetail
            Return MyBase.Channel.QueryTransactionsDetail(sessionToken, queryTransactionsParameters, transactionDetailFormat, includeRelated, pagingParameters)
        End Function
        
        Public Function QueryTransactionsSummary(ByVal sessionToken As String, ByVal queryTransactionsParameters As SolsaDex.EvoDataServices.QueryTransactionsParameters, ByVal includeRelated As Boolean, ByVal pagingParameters As SolsaDex.EvoDataServices.PagingParameters) As SolsaDex.EvoDataServices.SummaryDetail() Implements SolsaDex.EvoDataServices.ITMSOperations.QueryTransactionsSummary
            ' The same filter and paging objects as QueryTransactionsDetail, without a format
            ' argument. The reply is an array of SummaryDetail, or Nothing if the reply leaves it
            ' out.
            Return MyBase.Channel.QueryTransactionsSummary(sessionToken, queryTransactionsParameters, includeRelated, pagingParameters)
        End Function
    End Class
End Namespace
