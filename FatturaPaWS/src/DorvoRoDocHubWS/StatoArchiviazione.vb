Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
''' <summary>
''' Indica lo stato di archiviazione della fattura
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<Serializable()> _
Public Enum [StatoArchiviazione] As Integer
    ''' <summary>
    ''' Sconosciuto is 0 here, while StatoArchiviazioneEnum uses 0 for DaConservare.
    ''' </summary>
    Sconosciuto = 0
    DaConservare = 1
    VersatoPdV = 2
    VersatoRdV = 3
    Conservato = 4
End Enum
End Namespace
