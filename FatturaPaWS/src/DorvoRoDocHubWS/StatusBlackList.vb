Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
''' <summary>
''' Indica il grado di limite della black list
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<Serializable()> _
<Flags>
Public Enum [StatusBlackList] As Integer
    ''' <summary>
    ''' Each member is one bit; for example, Email Or Temporary gives 5.
    ''' </summary>
    Email = 1
    Domain = 2
    Temporary = 4
    Unlocked = 8
End Enum
End Namespace
