Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' Servizi del cliente
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="ServiceType",
    [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"
)>
<Flags()>
Public Enum ServiceType As Integer
    ''' <summary>
    ''' The values are powers of two under Flags, so a customer with both services holds
    ''' ElectronicInvoiceActive Or ElectronicInvoicePassive, which is 3.
    ''' </summary>
    <EnumMember()>
    ElectronicInvoiceActive = 1
    <EnumMember()>
    ElectronicInvoicePassive = 2
End Enum
End Namespace
