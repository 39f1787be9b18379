Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' Identifica i possibili valori dello stato dell'esito
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="StatoEsitiEnum",
    [Namespace]:="http://zalvovo.it/FatturaPassivaPA/DTO/V1.0"
)>
Public Enum StatoEsitiEnum As Integer

    ''' <summary>
    ''' Sconosciuto is -1, so an unassigned field holds 0 and reads as InAttesaEsito, not as
    ''' unknown. Set Sconosciuto explicitly when no outcome is known.
    ''' </summary>
    <EnumMember()>
    Sconosciuto = -1
    ''' <summary>Documento in attesa dell'esito committente</summary>
    <EnumMember()>
    InAttesaEsito = 0
    ''' <summary>Documento esito accettato</summary>
    <EnumMember()>
    EsitoAccettazione = 1
    ''' <summary>Documento esito rifiutato</summary>
    <EnumMember()>
    EsitoRifiuto = 2
    ''' <summary>Documento scartato</summary>
    <EnumMember()>
    EsitoScartato = 3
    ''' <summary>Decorrenza dei termini</summary>
    <EnumMember()>
    DecorrenzaTermini = 4
    ''' <summary>Indica che fa parte di un lotto di fatture</summary>
    <EnumMember()>
    LottoFatture = 5
End Enum
End Namespace
