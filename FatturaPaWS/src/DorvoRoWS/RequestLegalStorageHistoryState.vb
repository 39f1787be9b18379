Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' Stato di una richiesta di conservazione
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="RequestLegalStorageHistoryState",
    [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"
)>
Public Enum RequestLegalStorageHistoryState As Integer
    ''' <summary>
    ''' EnumMember with no Value makes the serializer write the member name, such as "Running",
    ''' rather than the number.
    ''' </summary>
    <EnumMember()>
    Running = 0
    ''' <summary>
    ''' The enum has no Flags attribute, so each value is one state and the values are not bits to
    ''' combine.
    ''' </summary>
    <EnumMember()>
    Completed = 1
    <EnumMember()>
    [Error] = 2
End Enum
End Namespace
