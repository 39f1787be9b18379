Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' Stato di lavorazione di una fattura
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="StateDataProcessingEnum",
    [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"
)>
Public Enum StateDataProcessingEnum As Integer
    ''' <summary>
    ''' DaLavorare is 0, the default value, so a field that is never set reads as DaLavorare.
    ''' </summary>
    <EnumMember()>
    DaLavorare = 0
    ''' <summary>
    ''' Members are written to XML by name, so renaming one changes the wire contract.
    ''' </summary>
    <EnumMember()>
    InLavorazione = 1
    <EnumMember()>
    Lavorata = 2
End Enum
End Namespace
