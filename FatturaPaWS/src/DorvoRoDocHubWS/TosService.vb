Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
''' <summary>
''' Lista dei tipi di servizio erogati
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<Serializable()> _
Public Enum [TosService] As Integer
    ''' <summary>
    ''' CreditRank
    ''' </summary>
    CreditRank = 0
End Enum
End Namespace
