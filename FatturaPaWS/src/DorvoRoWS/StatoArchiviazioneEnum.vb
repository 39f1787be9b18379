Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' The values are offset from StatoArchiviazione: DaConservare is 0 here but 1 there, and
''' Conservata 3 matches Conservato 4. Map between them by name, not by number.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="StatoArchiviazioneEnum",
    [Namespace]:="http://zalvovo.it/FatturaPassivaPA/DTO/V1.0"
)>
Public Enum StatoArchiviazioneEnum As Integer
    ''' <summary>Fase del processo in attesa della conservazione</summary>
    <EnumMember()>
    DaConservare = 0
    ''' <summary>Fase di versamento nel sistema di conservazione</summary>
    ''' <remarks>PDV => Pacchetto di versamento</remarks>
    <EnumMember()>
    VersataPdV = 1
    ''' <summary>Fase in cui il documento è versato ed è in attesa del rapporto di versamento</summary>
    ''' <remarks>RDV => Rapporto di versamento associato alla fattura elettronica</remarks>
    <EnumMember()>
    VersataRdV = 2
    ''' <summary>Fase in cui il documento è conservato</summary>
    <EnumMember()>
    Conservata = 3
End Enum
End Namespace
