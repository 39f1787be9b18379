Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' Tipo di file
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="TipoFile",
    [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"
)>
Public Enum TipoFile As Integer
    ''' <summary>
    ''' FatturaAttiva is 0 and so is the default when the field is unset.
    ''' </summary>
    <EnumMember()>
    FatturaAttiva = 0
    <EnumMember()>
    FatturaPassiva = 1
    <EnumMember()>
    EsitoFatturaAttiva = 2
    ''' <summary>
    ''' The values run from 0 to 6 with no Flags attribute, so each file has exactly one type and
    ''' the types cannot be combined.
    ''' </summary>
    <EnumMember()>
    EsitoFatturaPassiva = 3
    <EnumMember()>
    AllegatoFattura = 4
    <EnumMember()>
    AllegatoFatturaAttiva = 5
    <EnumMember()>
    AllegatoFatturaPassiva = 6
End Enum
End Namespace
