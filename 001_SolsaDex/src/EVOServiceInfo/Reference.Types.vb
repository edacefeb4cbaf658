Namespace EVOServiceInfo
    
    ''' <summary>
    ''' Kind of tender a merchant profile serves.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TenderType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TenderType
        
        ''' <summary>
        ''' With no Value given, EnumMemberAttribute makes the serializer write the member's name,
        ''' so this goes on the wire as "NotSet" and not as 0. Being the zero member, it is also the
        ''' value a TenderType field holds until something assigns it.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' Credit is the only member besides NotSet, so a TenderType can carry just these two
        ''' names. Incoming text other than "NotSet" or "Credit" makes reading the message throw,
        ''' and an integer cast into this type outside 0 and 1 cannot be written by the serializer.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Credit = 1
    End Enum
    
    ''' <summary>
    ''' ClaimTypeEnum's contract sits in a different XML namespace from the enums around it. The
    ''' serializer matches elements on name plus namespace, so the namespace string must stay
    ''' exactly as it is for this type to bind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ClaimTypeEnum", [Namespace]:="http://schemas.datacontract.org/2004/07/EvoSnap.General.Security.Sts.Trust.Ext.DataContracts")>  _
    Public Enum ClaimTypeEnum
        
        ''' <summary>
        ''' NotSet is the sole member, so "NotSet" is the only name this contract can write or
        ''' accept; any other name in a received message is rejected while reading.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' IdentityTypeEnum shares ClaimTypeEnum's namespace rather than the one the
    ''' service-information enums use, and it matches only while that string is unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IdentityTypeEnum", [Namespace]:="http://schemas.datacontract.org/2004/07/EvoSnap.General.Security.Sts.Trust.Ext.DataContracts")>  _
    Public Enum IdentityTypeEnum
        
        ''' <summary>
        ''' Sole member, so this is both the default of an IdentityTypeEnum field and the only name
        ''' it can carry.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' Because Name is given explicitly, the XML type name stays "CloseBatch" even if the VB enum
    ''' is renamed. Editing the Name or Namespace strings instead changes which elements this type
    ''' binds to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CloseBatch", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum CloseBatch
        
        ''' <summary>
        ''' Only member, so a received CloseBatch value other than "NotSet" stops the whole message
        ''' from deserializing.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' PurchaseCardLevel follows the same pattern as CloseBatch: its contract name equals the type
    ''' name and it lives in the service-information namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PurchaseCardLevel", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum PurchaseCardLevel
        
        ''' <summary>
        ''' As the zero member, NotSet is the default and the only value this enum can serialize;
        ''' writing any other integer cast into the type throws.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' RequestACI binds by its explicit Name and Namespace; the VB identifier itself never reaches
    ''' the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RequestACI", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum RequestACI
        
        ''' <summary>
        ''' Sole member. A field of this type whose element is absent, and not required, keeps its
        ''' zero default and so reads as NotSet, the same as an explicit "NotSet".
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' RequestAdvice has the same single-member shape as RequestACI, in the same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RequestAdvice", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum RequestAdvice
        
        ''' <summary>
        ''' Only member, written as the text "NotSet"; its numeric value 0 never appears in the XML.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' PINCapability binds through its explicit contract name, so renaming the VB enum leaves
    ''' serialized messages unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PINCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum PINCapability
        
        ''' <summary>
        ''' Sole member; any other capability name from the service fails to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' ReadCapability has the same single-member shape as PINCapability.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReadCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum ReadCapability
        
        ''' <summary>
        ''' Zero default and only name: an unassigned ReadCapability field is sent as "NotSet".
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' EncryptionType's contract name and namespace must match the service's schema for the element
    ''' to bind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EncryptionType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum EncryptionType
        
        ''' <summary>
        ''' Only member, so "NotSet" is the one value this type can round-trip.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' The underlying type is Integer by default, but only the member name is serialized, so the
    ''' number here does not limit anything on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PINMaxCharacters", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum PINMaxCharacters
        
        ''' <summary>
        ''' Sole member; received names other than "NotSet" make reading fail.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' TerminalOperator binds by its explicit Name, in the service-information namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TerminalOperator", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TerminalOperator
        
        ''' <summary>
        ''' Default and only member, so an unassigned TerminalOperator field and an explicit
        ''' "NotSet" look the same to the code.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' TerminalOutputCapability has the same single-member contract shape as TerminalOperator.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TerminalOutputCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TerminalOutputCapability
        
        ''' <summary>
        ''' Only member; casting any other integer to this enum gives a value the serializer refuses
        ''' to write.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' CardholderAuthenticationCapability is matched by this contract name, which stays fixed if
    ''' the VB type is renamed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CardholderAuthenticationCapability", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum CardholderAuthenticationCapability
        
        ''' <summary>
        ''' Sole member, written as "NotSet".
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' CreditAuthorizeSupportType starts a run of support-type enums that share one namespace and
    ''' each hold a single member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CreditAuthorizeSupportType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum CreditAuthorizeSupportType
        
        ''' <summary>
        ''' Zero default and only name; no other value can be sent or received through this type.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' CreditReturnSupportType has the same single-member contract as CreditAuthorizeSupportType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CreditReturnSupportType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum CreditReturnSupportType
        
        ''' <summary>
        ''' Only member; any other name in a response fails deserialization.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' CreditReversalSupportType binds by its explicit contract name in the service-information
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CreditReversalSupportType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum CreditReversalSupportType
        
        ''' <summary>
        ''' Sole member, so a CreditReversalSupportType field always carries "NotSet" when
        ''' serialized.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' PINDebitReturnSupportType's contract name keeps its capital "PIN"; the serializer compares
    ''' names case-sensitively, so the casing in the Name string matters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PINDebitReturnSupportType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum PINDebitReturnSupportType
        
        ''' <summary>
        ''' Only member and default value.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' PinDebitUndoSupportType's Name uses "Pin" in mixed case, unlike PINDebitReturnSupportType.
    ''' Each string must match its schema type exactly, so the two casings must not be made to
    ''' agree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PinDebitUndoSupportType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum PinDebitUndoSupportType
        
        ''' <summary>
        ''' Sole member; other names are rejected while reading.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' QueryRejectedSupportType has the same single-member shape as the support types above it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="QueryRejectedSupportType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum QueryRejectedSupportType
        
        ''' <summary>
        ''' Zero default and only serializable name.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' TrackDataSupportType binds by its explicit Name, in the service-information namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TrackDataSupportType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TrackDataSupportType
        
        ''' <summary>
        ''' Only member, so an absent, non-required element and an explicit "NotSet" give the same
        ''' field value.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' PartialApprovalSupportType is the last of the support-type enums, with the same
    ''' single-member shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PartialApprovalSupportType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum PartialApprovalSupportType
        
        ''' <summary>
        ''' Sole member; "NotSet" is the only name it can carry.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' TypeISOCountryCodeA3 is a code list with one member, so no real country value can pass
    ''' through it: a received code other than "NotSet" fails to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeISOCountryCodeA3", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TypeISOCountryCodeA3
        
        ''' <summary>
        ''' Only member and default.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' TypeISOCurrencyCodeA3 has the same single-member shape as the country-code list; any
    ''' currency code text from the service is rejected while reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeISOCurrencyCodeA3", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TypeISOCurrencyCodeA3
        
        ''' <summary>
        ''' Zero default and the sole name this type can write.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' TypeISOLanguageCodeA3 follows the country and currency lists, with the same single member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeISOLanguageCodeA3", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TypeISOLanguageCodeA3
        
        ''' <summary>
        ''' Only member; an unassigned field serializes as "NotSet".
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' TypeStateProvince is another single-member code list in the service-information namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeStateProvince", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TypeStateProvince
        
        ''' <summary>
        ''' Sole member; names other than "NotSet" cannot be read into this type.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' TypeRestrictedOperation binds by its explicit contract name, independent of the VB
    ''' identifier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeRestrictedOperation", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum TypeRestrictedOperation
        
        ''' <summary>
        ''' Only member and the default of any TypeRestrictedOperation field.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
    End Enum
    
    ''' <summary>
    ''' CustomerPresent has three states. The zero state is separate from NotPresent, so a field
    ''' left at its default is neither present nor not present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CustomerPresent", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum CustomerPresent
        
        ''' <summary>
        ''' NotSet is the default, so code that tests for a missing customer must compare against
        ''' NotPresent; a value never assigned is NotSet and would not match.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' Written as "Present"; the number 1 matters only inside the program, for example where
        ''' values are cast to or from Integer.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Present = 1
        
        ''' <summary>
        ''' Written as "NotPresent". Renaming this member changes the text on the wire, while
        ''' renumbering changes only in-memory and cast values.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotPresent = 2
    End Enum
    
    ''' <summary>
    ''' EntryMode has a zero default plus two entry methods; any other name in a message makes
    ''' reading fail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EntryMode", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum EntryMode
        
        ''' <summary>
        ''' The default for an unassigned EntryMode field, sent as "NotSet".
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' Serialized as "Keyed"; value 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Keyed = 1
        
        ''' <summary>
        ''' Serialized as "Swiped"; value 2, the highest defined, so a cast from 3 or more gives a
        ''' value the serializer cannot write.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Swiped = 2
    End Enum
    
    ''' <summary>
    ''' IndustryType holds five members, 0 through 4, each sent by its name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IndustryType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum IndustryType
        
        ''' <summary>
        ''' Zero default, distinct from all four industries, so an unassigned field is sent as
        ''' "NotSet" rather than as any industry.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' Serialized as "MOTO", in that casing; name matching is case-sensitive.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MOTO = 1
        
        ''' <summary>
        ''' Serialized as "Ecommerce"; value 2.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Ecommerce = 2
        
        ''' <summary>
        ''' Serialized as "Restaurant"; value 3.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Restaurant = 3
        
        ''' <summary>
        ''' Serialized as "Retail"; value 4, the highest, so casts from 5 or more cannot be written.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Retail = 4
    End Enum
    
    ''' <summary>
    ''' HardwareType has 27 members numbered 0 through 26 without gaps. Only names are serialized,
    ''' so inserting a member changes no existing wire text, though it shifts any integers stored
    ''' elsewhere if later numbers move.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="HardwareType", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum HardwareType
        
        ''' <summary>
        ''' Zero default, kept apart from Unknown, so a field never assigned is sent as "NotSet",
        ''' not "Unknown".
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' Unknown is an explicit choice with value 1, separate from the unassigned NotSet state.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Unknown = 1
        
        ''' <summary>
        ''' Serialized as "PC"; value 2.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PC = 2
        
        ''' <summary>
        ''' Serialized as "DialTerminal"; value 3.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DialTerminal = 3
        
        ''' <summary>
        ''' Serialized as "ElectronicCashRegister"; value 4.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ElectronicCashRegister = 4
        
        ''' <summary>
        ''' Serialized as "InStoreController"; value 5.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        InStoreController = 5
        
        ''' <summary>
        ''' Serialized as "Mainframe"; value 6.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Mainframe = 6
        
        ''' <summary>
        ''' Serialized as "ThirdPartyDeveloper"; value 7.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ThirdPartyDeveloper = 7
        
        ''' <summary>
        ''' Serialized as "POSPort"; value 8.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        POSPort = 8
        
        ''' <summary>
        ''' Serialized as "POSPartner"; value 9.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        POSPartner = 9
        
        ''' <summary>
        ''' Serialized as "TicketMachine"; value 10.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TicketMachine = 10
        
        ''' <summary>
        ''' Serialized as "ATM", in that casing; value 11.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ATM = 11
        
        ''' <summary>
        ''' Serialized as "ScripDevice"; value 12.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ScripDevice = 12
        
        ''' <summary>
        ''' Serialized as "Telephone"; value 13.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Telephone = 13
        
        ''' <summary>
        ''' Serialized as "InitiatedCAT"; value 14.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        InitiatedCAT = 14
        
        ''' <summary>
        ''' Serialized as "VirtualTerminal"; value 15.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        VirtualTerminal = 15
        
        ''' <summary>
        ''' Serialized as "MobileBanking"; value 16.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MobileBanking = 16
        
        ''' <summary>
        ''' Serialized as "AdminTerminal"; value 17.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AdminTerminal = 17
        
        ''' <summary>
        ''' Serialized as "HomeTerminal"; value 18.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        HomeTerminal = 18
        
        ''' <summary>
        ''' Serialized as "FuelMachine"; value 19.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FuelMachine = 19
        
        ''' <summary>
        ''' Serialized as "PersonalBanking"; value 20.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PersonalBanking = 20
        
        ''' <summary>
        ''' Serialized as "PublicUtility"; value 21.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PublicUtility = 21
        
        ''' <summary>
        ''' Serialized as "Vending"; value 22.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Vending = 22
        
        ''' <summary>
        ''' Serialized as "SelfService"; value 23.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SelfService = 23
        
        ''' <summary>
        ''' Serialized as "VoiceResponseUnit"; value 24.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        VoiceResponseUnit = 24
        
        ''' <summary>
        ''' Serialized as "InteractiveTV"; value 25.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        InteractiveTV = 25
        
        ''' <summary>
        ''' Serialized as "PDA"; value 26, the last, so a cast from 27 or more gives a value the
        ''' serializer cannot write.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PDA = 26
    End Enum
    
    ''' <summary>
    ''' Fault detail of the sign-on service, known by its contract name alone.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="AuthenticationFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class AuthenticationFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' NonSerialized keeps this field out of serialization driven by SerializableAttribute. The
        ''' data contract serializer reaches unknown content only through the ExtensionData property
        ''' of IExtensibleDataObject.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' When a received fault element has children this class does not declare, and it declares
        ''' none, the serializer stores them here and writes them back if the same object is
        ''' serialized again. Browsable(false) hides the property from designer property grids.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns Nothing on an instance built in code; it holds data only after the
                ' serializer has filled it while reading.
                Return Me.extensionDataField
            End Get
            Set
                ' The serializer assigns the unread content here during deserialization; replacing
                ' or clearing it drops that content from any later re-serialization.
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' BadAttemptThresholdExceededFault declares no data members, so it is written as an empty
    ''' element. Which fault occurred is told only by its contract name and namespace, which are
    ''' shared with the other identity faults.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="BadAttemptThresholdExceededFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class BadAttemptThresholdExceededFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Kept out of SerializableAttribute-based serialization; the data contract serializer
        ''' fills extension data through the interface property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds any elements the service puts inside this fault; they are kept here only so they
        ''' can be written back out unchanged.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Nothing unless this instance came from deserialization.
                Return Me.extensionDataField
            End Get
            Set
                ' Set by the serializer while reading; code seldom needs to assign it.
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ExpiredTokenFault is an empty contract in the identity namespace, told apart from the other
    ''' faults only by its name.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ExpiredTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ExpiredTokenFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Excluded from SerializableAttribute-based serialization, as in every fault class here.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Captures unknown child content of an expired-token fault for round-tripping.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns the captured content, or Nothing for an instance created directly.
                Return Me.extensionDataField
            End Get
            Set
                ' Overwrites whatever the serializer captured.
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' InvalidEmailFault is an empty contract; its element name alone identifies it.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="InvalidEmailFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class InvalidEmailFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Not serialized by SerializableAttribute-based serializers; extension data moves only
        ''' through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Stores elements the service includes that this empty class has no members for.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Nothing until filled during deserialization.
                Return Me.extensionDataField
            End Get
            Set
                ' Assigned by the serializer while reading the fault.
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' InvalidTokenFault is empty; the contract name must match the service's fault element
    ''' exactly, casing included.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="InvalidTokenFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class InvalidTokenFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Backing field for ExtensionData, excluded from SerializableAttribute-based
        ''' serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Keeps unknown content from an invalid-token fault so that re-serialization loses
        ''' nothing.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Nothing on an instance built in code.
                Return Me.extensionDataField
            End Get
            Set
                ' Replacing this discards the content captured while reading.
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' LockedByAdminFault carries no data of its own, only its contract identity.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="LockedByAdminFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class LockedByAdminFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Excluded from SerializableAttribute-based serialization, like the other backing fields.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Unknown elements sent with this fault end up here instead of raising an error.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns the captured content, or Nothing.
                Return Me.extensionDataField
            End Get
            Set
                ' Set by the serializer during reading.
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' OneTimePasswordFault is an empty contract in the identity namespace.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="OneTimePasswordFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class OneTimePasswordFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Not included in SerializableAttribute-based serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds whatever child content the service sent, since this class declares no members to
        ''' receive it.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Nothing unless deserialized.
                Return Me.extensionDataField
            End Get
            Set
                ' The serializer's assignment point when reading.
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' PasswordExpiredFault declares no members; it is identified by contract name only.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="PasswordExpiredFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class PasswordExpiredFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Backing store for extension data, skipped by SerializableAttribute-based serializers.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Preserves unrecognised elements of a password-expired fault for round-tripping.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns Nothing for instances not produced by the serializer.
                Return Me.extensionDataField
            End Get
            Set
                ' Assigning here replaces any captured content.
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' PasswordInvalidFault is an empty contract, distinct from PasswordExpiredFault only by its
    ''' name.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="PasswordInvalidFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class PasswordInvalidFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Excluded from SerializableAttribute-based serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Receives any child elements sent with this fault.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Nothing until deserialization fills it.
                Return Me.extensionDataField
            End Get
            Set
                ' Set by the serializer.
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' STSUnavailableFault is an empty contract; its Name string keeps the upper-case "STS" that
    ''' matching requires.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="STSUnavailableFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class STSUnavailableFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Not serialized through SerializableAttribute-based serializers.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Captures unknown content of this fault for round-tripping.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns captured content, or Nothing.
                Return Me.extensionDataField
            End Get
            Set
                ' Assigned during reading.
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' SendEmailFault is an empty contract identified by its name in the identity namespace.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="SendEmailFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class SendEmailFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Excluded from SerializableAttribute-based serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds elements this empty class cannot map to members.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Nothing on a directly created instance.
                Return Me.extensionDataField
            End Get
            Set
                ' Set by the serializer while reading.
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' SystemFault is an empty contract; the VB class name clashes with no framework type only
    ''' because it sits inside the EVOServiceInfo namespace.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="SystemFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class SystemFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Backing field skipped by SerializableAttribute-based serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Keeps any detail elements the service sends with a system fault, unread, for
        ''' re-serialization.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Nothing unless filled by deserialization.
                Return Me.extensionDataField
            End Get
            Set
                ' The serializer's assignment point.
                Me.extensionDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' UserNotFoundFault is the last of the 13 empty identity fault contracts here, each identified
    ''' only by name and namespace.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="UserNotFoundFault", [Namespace]:="http://schemas.evosnap.com/Identity/1.0/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class UserNotFoundFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Excluded from SerializableAttribute-based serialization, as in every fault class in this
        ''' namespace.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Stores any child content of a user-not-found fault so it survives a read-then-write
        ''' cycle.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns the captured content, or Nothing for an instance built in code.
                Return Me.extensionDataField
            End Get
            Set
                ' Replacing the value drops the content captured while reading.
                Me.extensionDataField = value
            End Set
        End Property
    End Class
End Namespace
