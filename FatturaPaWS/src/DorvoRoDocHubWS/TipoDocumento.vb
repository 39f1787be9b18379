Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
''' <summary>
''' Definizione dei tipi di documento
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<Serializable()> _
Public Enum [TipoDocumento] As Integer
    ''' <summary>
    ''' Fattura
    ''' </summary>
    Transazione = 0
    ''' <summary>
    ''' Documento di esito
    ''' </summary>
    Esito = 1
End Enum
End Namespace
