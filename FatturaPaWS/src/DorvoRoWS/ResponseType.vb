Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' Esito di una richiesta
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="ResponseType",
    [Namespace]:="http://zalvovo.it/FatturaPassivaPA/DTO/V1.0"
)>
Public Enum ResponseType As Integer
    ''' <summary>
    ''' Success is 0, the default of an Integer-backed enum, so an unset field reads as Success.
    ''' </summary>
    <EnumMember()>
    Success = 0
    ''' <summary>
    ''' This value goes on the wire by its name, Failure.
    ''' </summary>
    <EnumMember()>
    Failure = 1
End Enum
End Namespace
