Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' Tipi di esito di una fattura ricevuta
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="TipoEsitoFatturaEnum",
    [Namespace]:="http://zalvovo.it/FatturaPassivaPA/DTO/V1.0"
)>
Public Enum TipoEsitoFatturaEnum As Integer
    ''' <summary>File dei metadati della fattura</summary>
    <EnumMember()>
    MetadatiFattura = 0
    ''' <summary>Notifica di esito committente</summary>
    <EnumMember()>
    EsitoCommittente = 1
    ''' <summary>Scarto dell'esito committente</summary>
    <EnumMember()>
    ScartoEsitoCommittente = 2
    ''' <summary>Decorrenza dei termini</summary>
    <EnumMember()>
    DecorrenzaTermini = 3
End Enum
End Namespace
