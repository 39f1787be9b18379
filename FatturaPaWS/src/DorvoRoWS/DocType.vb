Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' Tipi di documento
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="DocType",
    [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"
)>
<Flags()>
Public Enum DocType As Integer
    ''' <summary>
    ''' Each value is a single bit under Flags, so types can be combined; for example, Invoice Or
    ''' Attachment gives 5.
    ''' </summary>
    <EnumMember()>
    Invoice = 1
    ''' <summary>
    ''' The serializer writes this member by its name, not by the number 2.
    ''' </summary>
    <EnumMember()>
    Outcome = 2
    <EnumMember()>
    Attachment = 4
End Enum
End Namespace
