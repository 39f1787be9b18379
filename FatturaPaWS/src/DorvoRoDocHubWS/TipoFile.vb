' Lists the file kinds exchanged as XML-serializable integers 0 to 6: active and passive invoices,
' their outcomes, and attachments.
Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
<System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<Serializable()> _
Public Enum [TipoFile] As Integer
    FatturaAttiva = 0
    FatturaPassiva = 1
    EsitoFatturaAttiva = 2
    EsitoFatturaPassiva = 3
    AllegatoFattura = 4
    AllegatoFatturaAttiva = 5
    AllegatoFatturaPassiva = 6
End Enum
End Namespace
