Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' Stato di elaborazione di un caricamento di fatture passive
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="ePassiveInvoiceUploadState",
    [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"
)>
Public Enum ePassiveInvoiceUploadState As Integer
    <EnumMember()>
    Pending = 0
    <EnumMember()>
    Processing = 1
    <EnumMember()>
    Completed = 2
    <EnumMember()>
    [Error] = 3
End Enum
End Namespace
