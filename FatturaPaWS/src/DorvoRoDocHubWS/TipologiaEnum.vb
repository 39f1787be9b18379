' Declares six XML-serializable codes with fixed integer values 0 through 5, in declaration order.
Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
<System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<Serializable()> _
Public Enum [TipologiaEnum] As Integer
    FA = 0
    NEA = 1
    FP = 2
    NEP = 3
    ALLA = 4
    ALLP = 5
End Enum
End Namespace
