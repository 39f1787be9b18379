Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
''' <summary>
''' Indica lo stato di salvataggio del flusso ricevuto
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<Serializable()> _
Public Enum [StorageState] As Integer
    NotStarted = 0
    Started = 1
    Finished = 2
    ''' <summary>
    ''' The brackets only escape the keyword; the value still serializes as Error.
    ''' </summary>
    [Error] = 3
End Enum
End Namespace
