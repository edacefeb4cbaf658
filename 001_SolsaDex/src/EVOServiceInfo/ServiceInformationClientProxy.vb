' Defines three enumerations that the DataContractSerializer reads and writes under the
' ServiceInformation XML namespace, matching wire values to these members by name.
Option Explicit On
Option Strict On

Imports System

Namespace EVOServiceInfo
    
    ''' <summary>
    ''' Members carry EnumMemberAttribute without a Value, so each travels as its member name, e.g.
    ''' OnPremises rather than 2; renaming a member changes the serialized text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ApplicationLocation", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum ApplicationLocation
        
        ''' <summary>
        ''' Zero is what an unassigned field of this type holds, so a field never set serializes as
        ''' NotSet.
        ''' </summary>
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
    ''' The DataContract Name and Namespace fix the contract identity apart from the .NET type name.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BatchAssignmentSupport", [Namespace]:="http://schemas.evosnap.com/CWS/v2.0/ServiceInformation")>  _
    Public Enum BatchAssignmentSupport
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Supported = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSupported = 2
        
        ''' <summary>
        ''' A number outside the defined members, such as 4 cast to this type, has no EnumMember and
        ''' cannot be serialized.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SupportedWithCaptureAll = 3
    End Enum
End Namespace
