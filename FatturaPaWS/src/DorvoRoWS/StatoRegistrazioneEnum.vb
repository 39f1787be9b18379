Imports System.Runtime.Serialization

Namespace DorvoRoWS
''' <summary>
''' Filtro sullo stato di registrazione; 0 non filtra
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
<DataContract(
    Name:="StatoRegistrazioneEnum",
    [Namespace]:="http://zalvovo.it/FatturaPassivaPA/DTO/V1.0"
)>
Public Enum StatoRegistrazioneEnum As Integer
    ''' <summary>Tutte le fatture</summary>
    <EnumMember()>
    Tutti = 0
    ''' <summary>Fatture registrate</summary>
    <EnumMember()>
    Registrato = 1
    ''' <summary>Fatture non registrate</summary>
    <EnumMember()>
    NonRegistrato = 2
End Enum
End Namespace
