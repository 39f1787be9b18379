Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' Esito del committente sulla fattura ricevuta
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="TipoEsitoCommittenteEnum",
    [Namespace]:="http://zalvovo.it/FatturaPassivaPA/DTO/V1.0"
)>
Public Enum TipoEsitoCommittenteEnum As Integer
    ''' <summary>Fattura accettata</summary>
    <EnumMember()>
    EC01 = 1
    ''' <summary>Fattura rifiutata</summary>
    <EnumMember()>
    EC02 = 2
End Enum
End Namespace
