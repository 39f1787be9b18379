Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
''' <summary>
''' Lista dei tipi di soggetti coinvolti
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<Serializable()> _
Public Enum [TipoSoggetto] As Integer
    ''' <summary>
    ''' Soggetto Emittente
    ''' </summary>
    SE = 0
    ''' <summary>
    ''' Terzo
    ''' </summary>
    TZ = 1
    ''' <summary>
    ''' Cessionario Committente
    ''' </summary>
    CC = 2
End Enum
End Namespace
