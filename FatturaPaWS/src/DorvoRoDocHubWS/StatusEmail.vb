Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
''' <summary>
''' Indica lo stato del ciclo di vita della mail
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<Serializable()> _
<Flags>
Public Enum [StatusEmail] As Integer
    ''' <summary>
    ''' None is bit 1, not zero, so it can be combined with other flags.
    ''' </summary>
    None = 1
    InProgress = 2
    Sent = 4
    Read = 8
    [Error] = 16
End Enum
End Namespace
