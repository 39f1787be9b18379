Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' Indica lo stato di salvataggio del flusso ricevuto
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="StorageState",
    [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"
)>
Public Enum StorageState As Integer
    <EnumMember()>
    NotStarted = 0
    <EnumMember()>
    Started = 1
    <EnumMember()>
    Finished = 2
    <EnumMember()>
    [Error] = 3
End Enum
End Namespace
