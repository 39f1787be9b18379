Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' This is sent by member name under the contract name CanaleSdiEnum. A value without EnumMember
''' cannot be serialized, and an unset field reads as PEC.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="CanaleSdiEnum",
    [Namespace]:="http://zalvovo.it/FatturaPassivaPA/DTO/V1.0"
)>
Public Enum CanaleSdiEnum As Integer
    ''' <summary>Indica che il documento è pervenuto attraverso canale pec dello SDI</summary>
    <EnumMember()>
    PEC = 0
    ''' <summary>Indica che il documento è pervenuto attraverso canale SPCoop</summary>
    <EnumMember()>
    SPCoop = 1
    ''' <summary>Indica che il documento è pervenuto attraverso canale ftp di Sdi</summary>
    <EnumMember()>
    SdIFtp = 2
    ''' <summary>Indica che il documento è pervenuto attraverso canale Sdi Coop</summary>
    <EnumMember()>
    SdiCoop = 3
End Enum
End Namespace
