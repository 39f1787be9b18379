Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
''' <summary>
''' Indica l'operazione relativa all'upload di un file
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<Serializable()> _
Public Enum UploadFileOperation As Integer
    ''' <summary>
    ''' Values travel in XML by member name, so renaming Import or Abort changes the message.
    ''' </summary>
    Import = 0
    Abort = 1
End Enum
End Namespace
