Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' Filtro sullo stato di protocollazione; 0 non filtra
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="StatoProtocolloEnum",
    [Namespace]:="http://zalvovo.it/FatturaPassivaPA/DTO/V1.0"
)>
Public Enum StatoProtocolloEnum As Integer
    ''' <summary>Tutte le fatture</summary>
    <EnumMember()>
    Tutti = 0
    ''' <summary>Fatture protocollate</summary>
    <EnumMember()>
    Protocollato = 1
    ''' <summary>Fatture non protocollate</summary>
    <EnumMember()>
    NonProtocollato = 2
End Enum
End Namespace
