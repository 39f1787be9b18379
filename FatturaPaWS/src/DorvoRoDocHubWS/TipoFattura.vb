Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
''' <summary>
''' Indica il tipo di fattura elettronica
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<Serializable()> _
Public Enum [TipoFattura] As Integer
    ''' <summary>
    ''' Indica che è una fattura attiva, cioè è una fattura emessa dal nostro cliente verso terzi
    ''' </summary>
    Attiva = 0
    ''' <summary>
    ''' Indica che è una fattura passiva, cioè è una fattura emessa da terzi verso il nostro cliente
    ''' </summary>
    Passiva = 1
End Enum
End Namespace
