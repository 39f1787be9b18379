Namespace DorvoRoDocHubWS

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckClienteFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckClienteFatturaPAResponse
        
        ''' <summary>
        ''' Sole body member of the CheckClienteFatturaPAResponse wrapper element; the element name
        ''' defaults to the field name, so renaming this field changes the name expected on the wire
        ''' unless a Name is added to the attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckClienteFatturaPAResult As String
        
        ''' <summary>
        ''' The parameterless constructor lets the message be created empty before its public field
        ''' is filled from the body; a message built this way holds Nothing until then.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the response in one step; the value is stored exactly as passed, with no check
        ''' for Nothing or an empty string.
        ''' </summary>
        Public Sub New(ByVal CheckClienteFatturaPAResult As String)
            MyBase.New
            Me.CheckClienteFatturaPAResult = CheckClienteFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetInfoCodiceIPAFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetInfoCodiceIPAFatturaPAResponse
        
        ''' <summary>
        ''' Declared as Object(), so the items keep whatever runtime types they were given; callers
        ''' must test each item's type before using it, since nothing here fixes their number or
        ''' kinds.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetInfoCodiceIPAFatturaPAResult() As Object
        
        ''' <summary>
        ''' Creates the message with the array still Nothing; it is assigned only afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores a reference to the caller's array, not a copy, so changing an element of that
        ''' array afterwards also changes this message.
        ''' </summary>
        Public Sub New(ByVal GetInfoCodiceIPAFatturaPAResult() As Object)
            MyBase.New
            Me.GetInfoCodiceIPAFatturaPAResult = GetInfoCodiceIPAFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetInfoUfficiDestinatariFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetInfoUfficiDestinatariFatturaPAResponse
        
        ''' <summary>
        ''' Same shape as the other Object() results: one wrapped member at Order 0 holding a
        ''' loosely typed array, whose contents are known only by inspecting each item.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetInfoUfficiDestinatariFatturaPAResult() As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array is shared with the caller rather than copied; passing Nothing leaves the field
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal GetInfoUfficiDestinatariFatturaPAResult() As Object)
            MyBase.New
            Me.GetInfoUfficiDestinatariFatturaPAResult = GetInfoUfficiDestinatariFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUrlLoginUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUrlLoginUserResponse
        
        ''' <summary>
        ''' String result at Order 0, the only child of the GetUrlLoginUserResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetUrlLoginUserResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the string unchanged; the class does no validation of its own.
        ''' </summary>
        Public Sub New(ByVal GetUrlLoginUserResult As String)
            MyBase.New
            Me.GetUrlLoginUserResult = GetUrlLoginUserResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetFirmatarioResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SetFirmatarioResponse
        
        ''' <summary>
        ''' The result is a FirmatarioResponse instance written as a nested element named after this
        ''' field; that type's own members decide the inner content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SetFirmatarioResult As FirmatarioResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the passed object by reference, so changes made to it before sending are reflected
        ''' in the message.
        ''' </summary>
        Public Sub New(ByVal SetFirmatarioResult As FirmatarioResponse)
            MyBase.New
            Me.SetFirmatarioResult = SetFirmatarioResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSoggettiFirmatarioFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSoggettiFirmatarioFatturaPAResponse
        
        ''' <summary>
        ''' A DataSet serializes its schema together with its rows, so a receiver can rebuild the
        ''' tables and column types from this one member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetSoggettiFirmatarioFatturaPAResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The DataSet is held by reference; tables or rows added to it after construction are part
        ''' of what gets sent.
        ''' </summary>
        Public Sub New(ByVal GetSoggettiFirmatarioFatturaPAResult As System.Data.DataSet)
            MyBase.New
            Me.GetSoggettiFirmatarioFatturaPAResult = GetSoggettiFirmatarioFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PutSoggettiFirmatarioFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PutSoggettiFirmatarioFatturaPAResponse
        
        ''' <summary>
        ''' Plain string result at Order 0; because the element name comes from the field name, a
        ''' rename here breaks matching with the other side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PutSoggettiFirmatarioFatturaPAResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result string as given, Nothing included.
        ''' </summary>
        Public Sub New(ByVal PutSoggettiFirmatarioFatturaPAResult As String)
            MyBase.New
            Me.PutSoggettiFirmatarioFatturaPAResult = PutSoggettiFirmatarioFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSoggettoFirmatarioFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteSoggettoFirmatarioFatturaPAResponse
        
        ''' <summary>
        ''' Only body member of the DeleteSoggettoFirmatarioFatturaPAResponse wrapper, written and
        ''' read at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DeleteSoggettoFirmatarioFatturaPAResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One-step constructor for callers; creating the message empty goes through the
        ''' parameterless one instead.
        ''' </summary>
        Public Sub New(ByVal DeleteSoggettoFirmatarioFatturaPAResult As String)
            MyBase.New
            Me.DeleteSoggettoFirmatarioFatturaPAResult = DeleteSoggettoFirmatarioFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetParametriServizioSdCResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetParametriServizioSdCResponse
        
        ''' <summary>
        ''' Typed as ParametriServizioConservazione, so the nested element's layout follows that
        ''' type's members rather than anything declared in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetParametriServizioSdCResult As ParametriServizioConservazione
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the passed instance by reference, not a copy.
        ''' </summary>
        Public Sub New(ByVal GetParametriServizioSdCResult As ParametriServizioConservazione)
            MyBase.New
            Me.GetParametriServizioSdCResult = GetParametriServizioSdCResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTipologieFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTipologieFatturaPAResponse
        
        ''' <summary>
        ''' Another DataSet result: schema and rows travel together inside this single member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetTipologieFatturaPAResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' No copy of the DataSet is made; the caller and the message share the same object.
        ''' </summary>
        Public Sub New(ByVal GetTipologieFatturaPAResult As System.Data.DataSet)
            MyBase.New
            Me.GetTipologieFatturaPAResult = GetTipologieFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCodiciUfficioAccreditatiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCodiciUfficioAccreditatiResponse
        
        ''' <summary>
        ''' Wraps a CodiciUfficioResponse object as the single Order 0 member of the response
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCodiciUfficioAccreditatiResult As CodiciUfficioResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The object is stored by reference, so later edits to it before sending show up in the
        ''' message.
        ''' </summary>
        Public Sub New(ByVal GetCodiciUfficioAccreditatiResult As CodiciUfficioResponse)
            MyBase.New
            Me.GetCodiciUfficioAccreditatiResult = GetCodiciUfficioAccreditatiResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNomeFileZipFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetNomeFileZipFatturaPAResponse
        
        ''' <summary>
        ''' String result; Nothing and an empty string stay distinct in the field, as no
        ''' normalization happens here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetNomeFileZipFatturaPAResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the value unchanged.
        ''' </summary>
        Public Sub New(ByVal GetNomeFileZipFatturaPAResult As String)
            MyBase.New
            Me.GetNomeFileZipFatturaPAResult = GetNomeFileZipFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadFileFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UploadFileFatturaPARequest
        
        ''' <summary>
        ''' The wrapper element is named UploadFileFatturaPA while the class carries a Request
        ''' suffix, so the class name can change freely but WrapperName must keep matching the
        ''' operation; codiceCliente is the first child at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        ''' <summary>
        ''' base64Binary sends the bytes as one base64 text element: every 3 bytes become 4
        ''' characters, so a 12-byte value is written as 16 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' Order 2 places nomeFile between the two byte arrays.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public nomeFile As String
        
        ''' <summary>
        ''' Same base64 encoding as passwordServizi, so the wire size grows by about a third: a
        ''' 30,000-byte buffer becomes 40,000 characters before any XML overhead.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public buffer() As Byte
        
        ''' <summary>
        ''' Long rather than Integer, so positions above 2,147,483,647 can be expressed; Order 4
        ''' makes it the last child, after buffer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public offset As Long
        
        ''' <summary>
        ''' Empty instance with offset at 0 and the strings and arrays at Nothing until all five
        ''' members are filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters mirror the body order 0 to 4; both byte arrays are stored by reference, so
        ''' altering them before the message is sent alters what is sent.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal nomeFile As String, ByVal buffer() As Byte, ByVal offset As Long)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.nomeFile = nomeFile
            Me.buffer = buffer
            Me.offset = offset
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadFileFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UploadFileFatturaPAResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UploadFileFatturaPAResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UploadFileFatturaPAResult As String)
            MyBase.New
            Me.UploadFileFatturaPAResult = UploadFileFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIdUnivocoFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetIdUnivocoFatturaPARequest
        
        ''' <summary>
        ''' First of four wrapped children; the credential pair codiceCliente and passwordServizi
        ''' takes Orders 0 and 1, as in most requests in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        ''' <summary>
        ''' The array is written as base64 text; 5 bytes give 8 characters, the last group padded
        ''' with one equals sign.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' codicePaese and identificativoTrasmittente follow the credentials at Orders 2 and 3;
        ''' both are free strings with no length or format check in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public codicePaese As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public identificativoTrasmittente As String
        
        ''' <summary>
        ''' Empty instance in which every member starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments appear in the same order as the Order values; the byte array is kept by
        ''' reference.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codicePaese As String, ByVal identificativoTrasmittente As String)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.codicePaese = codicePaese
            Me.identificativoTrasmittente = identificativoTrasmittente
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIdUnivocoFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetIdUnivocoFatturaPAResponse
        
        ''' <summary>
        ''' String result carried at Order 0 inside the GetIdUnivocoFatturaPAResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetIdUnivocoFatturaPAResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result without change or validation.
        ''' </summary>
        Public Sub New(ByVal GetIdUnivocoFatturaPAResult As String)
            MyBase.New
            Me.GetIdUnivocoFatturaPAResult = GetIdUnivocoFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvioSdiFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InvioSdiFatturaPARequest
        
        ''' <summary>
        ''' InvioSdiFatturaPA has seven wrapped children, Orders 0 through 6, written in that
        ''' sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' nomeFile sits at Order 2, right after the credentials; the class accepts any string,
        ''' including Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public nomeFile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public codicePaese As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public identificativoTrasmittente As String
        
        ''' <summary>
        ''' Boolean members are value types and cannot be left unset: a message built with the
        ''' parameterless constructor sends False for both this flag and firmaTerzoIntermediario.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public rinominaFile As Boolean
        
        ''' <summary>
        ''' Order 6 makes this flag the final child of the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public firmaTerzoIntermediario As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven arguments in Order sequence; only passwordServizi is an array kept by reference,
        ''' while the Booleans are copied by value.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal nomeFile As String, ByVal codicePaese As String, ByVal identificativoTrasmittente As String, ByVal rinominaFile As Boolean, ByVal firmaTerzoIntermediario As Boolean)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.nomeFile = nomeFile
            Me.codicePaese = codicePaese
            Me.identificativoTrasmittente = identificativoTrasmittente
            Me.rinominaFile = rinominaFile
            Me.firmaTerzoIntermediario = firmaTerzoIntermediario
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvioSdiFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InvioSdiFatturaPAResponse
        
        ''' <summary>
        ''' Object() result; the sender decides what each item is, so readers should check types
        ''' item by item.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public InvioSdiFatturaPAResult() As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Shares the caller's array instead of copying it.
        ''' </summary>
        Public Sub New(ByVal InvioSdiFatturaPAResult() As Object)
            MyBase.New
            Me.InvioSdiFatturaPAResult = InvioSdiFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvioSdiParamFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InvioSdiParamFatturaPARequest
        
        ''' <summary>
        ''' Only three wrapped children: the two credential members and a ParametriInvio object at
        ''' Order 2 whose own members form the nested content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' Serialized as a nested element named after this field; a change to ParametriInvio
        ''' changes the message shape without any change here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public param As ParametriInvio
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores param by reference, so edits to that object before sending are included.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal param As ParametriInvio)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.param = param
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvioSdiParamFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InvioSdiParamFatturaPAResponse
        
        ''' <summary>
        ''' Typed result ResultInvio, unlike InvioSdiFatturaPAResponse, which returns an Object()
        ''' array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public InvioSdiParamFatturaPAResult As ResultInvio
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the ResultInvio instance as passed, without copying.
        ''' </summary>
        Public Sub New(ByVal InvioSdiParamFatturaPAResult As ResultInvio)
            MyBase.New
            Me.InvioSdiParamFatturaPAResult = InvioSdiParamFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EsitoInvioSdiFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EsitoInvioSdiFatturaPARequest
        
        ''' <summary>
        ''' Request for EsitoInvioSdiFatturaPA: credentials at Orders 0 and 1, then two strings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' identificativoSdi is typed String, so leading zeros or non-digit text pass through
        ''' unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public identificativoSdi As String
        
        ''' <summary>
        ''' nomeFileFatturaPA at Order 3 is the last child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public nomeFileFatturaPA As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments match Orders 0 to 3; only the byte array is held by reference.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal identificativoSdi As String, ByVal nomeFileFatturaPA As String)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.identificativoSdi = identificativoSdi
            Me.nomeFileFatturaPA = nomeFileFatturaPA
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EsitoInvioSdiFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EsitoInvioSdiFatturaPAResponse
        
        ''' <summary>
        ''' Object() result read as-is from the response wrapper; the element count is not fixed by
        ''' this contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public EsitoInvioSdiFatturaPAResult() As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Reference assignment of the result array.
        ''' </summary>
        Public Sub New(ByVal EsitoInvioSdiFatturaPAResult() As Object)
            MyBase.New
            Me.EsitoInvioSdiFatturaPAResult = EsitoInvioSdiFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetProcessoPdVAttivo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SetProcessoPdVAttivoRequest
        
        ''' <summary>
        ''' This group of requests names its credentials username and password instead of
        ''' codiceCliente and passwordServizi, so the element names on the wire differ as well.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        ''' <summary>
        ''' Sent as base64 text like the other byte-array credentials; a 16-byte value becomes 24
        ''' characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' An enum member is written by its name, so only values defined in TipologiaEnum can be
        ''' serialized; the parameterless constructor leaves the zero value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public tipologia As TipologiaEnum
        
        ''' <summary>
        ''' idProcesso and idCliente are strings at Orders 3 and 4.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public idProcesso As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public idCliente As String
        
        ''' <summary>
        ''' numeroFile and numeroPdV are typed String, so any text is accepted and passed through
        ''' unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public numeroFile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public numeroPdV As String
        
        ''' <summary>
        ''' messaggio at Order 7 is a free-text string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public messaggio As String
        
        ''' <summary>
        ''' isFinished is the ninth and final child; being a Boolean it is always sent, False by
        ''' default.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public isFinished As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Nine parameters in Order sequence 0 to 8; the enum and Boolean are copied by value, the
        ''' password array by reference.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password() As Byte, ByVal tipologia As TipologiaEnum, ByVal idProcesso As String, ByVal idCliente As String, ByVal numeroFile As String, ByVal numeroPdV As String, ByVal messaggio As String, ByVal isFinished As Boolean)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.tipologia = tipologia
            Me.idProcesso = idProcesso
            Me.idCliente = idCliente
            Me.numeroFile = numeroFile
            Me.numeroPdV = numeroPdV
            Me.messaggio = messaggio
            Me.isFinished = isFinished
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetProcessoPdVAttivoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SetProcessoPdVAttivoResponse
        
        ''' <summary>
        ''' String result of SetProcessoPdVAttivo at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SetProcessoPdVAttivoResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the result string as given.
        ''' </summary>
        Public Sub New(ByVal SetProcessoPdVAttivoResult As String)
            MyBase.New
            Me.SetProcessoPdVAttivoResult = SetProcessoPdVAttivoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProcessoPdVAttivo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetProcessoPdVAttivoRequest
        
        ''' <summary>
        ''' Four children: credentials, tipologia and an optional customerId.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' Same TipologiaEnum as in SetProcessoPdVAttivoRequest, written by member name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public tipologia As TipologiaEnum
        
        ''' <summary>
        ''' Nullable(Of Integer) keeps no value distinct from 0: passing Nothing leaves HasValue
        ''' False, while 0 is a real value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public customerId As System.Nullable(Of Integer)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' customerId may be Nothing; the other members are assigned exactly as passed.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password() As Byte, ByVal tipologia As TipologiaEnum, ByVal customerId As System.Nullable(Of Integer))
            MyBase.New
            Me.username = username
            Me.password = password
            Me.tipologia = tipologia
            Me.customerId = customerId
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProcessoPdVAttivoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetProcessoPdVAttivoResponse
        
        ''' <summary>
        ''' A 64-bit integer array, so each item can exceed the Integer range without loss.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetProcessoPdVAttivoResult() As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's Long() array by reference.
        ''' </summary>
        Public Sub New(ByVal GetProcessoPdVAttivoResult() As Long)
            MyBase.New
            Me.GetProcessoPdVAttivoResult = GetProcessoPdVAttivoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetPacchettoDiVersamentoFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SetPacchettoDiVersamentoFatturaPARequest
        
        ''' <summary>
        ''' Eleven wrapped children, Orders 0 through 10, the most of any request in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' isFattura is a plain Boolean, so it is always sent and defaults to False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public isFattura As Boolean
        
        ''' <summary>
        ''' intervalloRdV and intervalloPdA are strings at Orders 3 and 4; their format is not
        ''' checked here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public intervalloRdV As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public intervalloPdA As String
        
        ''' <summary>
        ''' numPacchettiRdV and numPacchettiPdA are non-nullable Integers, so a default-built
        ''' message sends 0 for each rather than leaving them out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public numPacchettiRdV As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public numPacchettiPdA As Integer
        
        ''' <summary>
        ''' sendEmail at Order 7 is another Boolean that is always present.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public sendEmail As Boolean
        
        ''' <summary>
        ''' idCliente at Order 8 is a free string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public idCliente As String
        
        ''' <summary>
        ''' numMaxFiles and numGiorni are Nullable(Of Integer): leaving them Nothing differs from
        ''' sending 0, unlike numPacchettiRdV and numPacchettiPdA.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public numMaxFiles As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public numGiorni As System.Nullable(Of Integer)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eleven arguments in the same sequence as Orders 0 to 10; the two nullable ones accept
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password() As Byte, ByVal isFattura As Boolean, ByVal intervalloRdV As String, ByVal intervalloPdA As String, ByVal numPacchettiRdV As Integer, ByVal numPacchettiPdA As Integer, ByVal sendEmail As Boolean, ByVal idCliente As String, ByVal numMaxFiles As System.Nullable(Of Integer), ByVal numGiorni As System.Nullable(Of Integer))
            MyBase.New
            Me.username = username
            Me.password = password
            Me.isFattura = isFattura
            Me.intervalloRdV = intervalloRdV
            Me.intervalloPdA = intervalloPdA
            Me.numPacchettiRdV = numPacchettiRdV
            Me.numPacchettiPdA = numPacchettiPdA
            Me.sendEmail = sendEmail
            Me.idCliente = idCliente
            Me.numMaxFiles = numMaxFiles
            Me.numGiorni = numGiorni
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetPacchettoDiVersamentoFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SetPacchettoDiVersamentoFatturaPAResponse
        
        ''' <summary>
        ''' Object() result; each item's type has to be inspected before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SetPacchettoDiVersamentoFatturaPAResult() As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Reference assignment of the result array.
        ''' </summary>
        Public Sub New(ByVal SetPacchettoDiVersamentoFatturaPAResult() As Object)
            MyBase.New
            Me.SetPacchettoDiVersamentoFatturaPAResult = SetPacchettoDiVersamentoFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetStatoProcessoConservazione", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SetStatoProcessoConservazioneRequest
        
        ''' <summary>
        ''' Only three children: username, password and idCliente.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' idCliente is a string at Order 2, the last child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idCliente As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments mirror Orders 0 to 2.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password() As Byte, ByVal idCliente As String)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.idCliente = idCliente
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetStatoProcessoConservazioneResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SetStatoProcessoConservazioneResponse
        
        ''' <summary>
        ''' String result at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SetStatoProcessoConservazioneResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the string as passed.
        ''' </summary>
        Public Sub New(ByVal SetStatoProcessoConservazioneResult As String)
            MyBase.New
            Me.SetStatoProcessoConservazioneResult = SetStatoProcessoConservazioneResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportaFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportaFatturaPARequest
        
        ''' <summary>
        ''' ImportaFatturaPA takes the credentials plus two file names, nomeFileZip and
        ''' nomeFileRiepilogo, at Orders 2 and 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public nomeFileZip As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public nomeFileRiepilogo As String
        
        ''' <summary>
        ''' Empty instance with all four members at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow body order; the byte array is kept by reference.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal nomeFileZip As String, ByVal nomeFileRiepilogo As String)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.nomeFileZip = nomeFileZip
            Me.nomeFileRiepilogo = nomeFileRiepilogo
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportaFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportaFatturaPAResponse
        
        ''' <summary>
        ''' Object() result of ImportaFatturaPA, read without any fixed item types.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ImportaFatturaPAResult() As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Array kept by reference.
        ''' </summary>
        Public Sub New(ByVal ImportaFatturaPAResult() As Object)
            MyBase.New
            Me.ImportaFatturaPAResult = ImportaFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportaParamFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportaParamFatturaPARequest
        
        ''' <summary>
        ''' Three children: credentials and a ParametriImporta object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' Nested element built from ParametriImporta; that type's members define the inner
        ''' content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public param As ParametriImporta
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The param object is shared with the caller, not copied.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal param As ParametriImporta)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.param = param
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportaParamFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportaParamFatturaPAResponse
        
        ''' <summary>
        ''' ResultImporta result at Order 0, typed rather than an Object() array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ImportaParamFatturaPAResult As ResultImporta
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the passed instance.
        ''' </summary>
        Public Sub New(ByVal ImportaParamFatturaPAResult As ResultImporta)
            MyBase.New
            Me.ImportaParamFatturaPAResult = ImportaParamFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransazioniSdiFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTransazioniSdiFatturaPARequest
        
        ''' <summary>
        ''' Seven children: credentials, three identifier strings and two optional dates.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' identificativoSdi, nomeFileZip and nomeFileFatturaPA are plain strings at Orders 2 to 4,
        ''' none validated here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public identificativoSdi As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public nomeFileZip As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public nomeFileFatturaPA As String
        
        ''' <summary>
        ''' Nullable(Of Date) lets the caller leave either date unset on its own; Data_Da and Data_A
        ''' are independent, and nothing here checks one against the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public Data_Da As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Data_A at Order 6 is the final child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public Data_A As System.Nullable(Of Date)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven arguments in body order; both dates accept Nothing.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal identificativoSdi As String, ByVal nomeFileZip As String, ByVal nomeFileFatturaPA As String, ByVal Data_Da As System.Nullable(Of Date), ByVal Data_A As System.Nullable(Of Date))
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.identificativoSdi = identificativoSdi
            Me.nomeFileZip = nomeFileZip
            Me.nomeFileFatturaPA = nomeFileFatturaPA
            Me.Data_Da = Data_Da
            Me.Data_A = Data_A
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransazioniSdiFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTransazioniSdiFatturaPAResponse
        
        ''' <summary>
        ''' DataSet result carrying schema and rows together.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetTransazioniSdiFatturaPAResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' DataSet held by reference.
        ''' </summary>
        Public Sub New(ByVal GetTransazioniSdiFatturaPAResult As System.Data.DataSet)
            MyBase.New
            Me.GetTransazioniSdiFatturaPAResult = GetTransazioniSdiFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEsitiSdiFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetEsitiSdiFatturaPARequest
        
        ''' <summary>
        ''' Five children: credentials, idTransazione, identificativoSdi and nomeFileFatturaPA.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' idTransazione is a String at Order 2, placed before identificativoSdi.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idTransazione As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public identificativoSdi As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public nomeFileFatturaPA As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments in Orders 0 to 4.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal idTransazione As String, ByVal identificativoSdi As String, ByVal nomeFileFatturaPA As String)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.idTransazione = idTransazione
            Me.identificativoSdi = identificativoSdi
            Me.nomeFileFatturaPA = nomeFileFatturaPA
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEsitiSdiFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetEsitiSdiFatturaPAResponse
        
        ''' <summary>
        ''' DataSet result at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetEsitiSdiFatturaPAResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Shares the DataSet with the caller.
        ''' </summary>
        Public Sub New(ByVal GetEsitiSdiFatturaPAResult As System.Data.DataSet)
            MyBase.New
            Me.GetEsitiSdiFatturaPAResult = GetEsitiSdiFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLogFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLogFatturaPARequest
        
        ''' <summary>
        ''' Eight children, Orders 0 to 7: credentials, four strings and two optional dates.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public identificativoSdi As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public nomeFileZip As String
        
        ''' <summary>
        ''' nomeServizio and messaggio are strings at Orders 4 and 5.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public nomeServizio As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public messaggio As String
        
        ''' <summary>
        ''' Both date members are Nullable(Of Date), so either can be left without a value; HasValue
        ''' tells which ones were set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public Data_Da As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public Data_A As System.Nullable(Of Date)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight arguments in body order; the dates may be Nothing.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal identificativoSdi As String, ByVal nomeFileZip As String, ByVal nomeServizio As String, ByVal messaggio As String, ByVal Data_Da As System.Nullable(Of Date), ByVal Data_A As System.Nullable(Of Date))
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.identificativoSdi = identificativoSdi
            Me.nomeFileZip = nomeFileZip
            Me.nomeServizio = nomeServizio
            Me.messaggio = messaggio
            Me.Data_Da = Data_Da
            Me.Data_A = Data_A
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLogFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLogFatturaPAResponse
        
        ''' <summary>
        ''' DataSet result of GetLogFatturaPA.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetLogFatturaPAResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Reference kept, not a copy.
        ''' </summary>
        Public Sub New(ByVal GetLogFatturaPAResult As System.Data.DataSet)
            MyBase.New
            Me.GetLogFatturaPAResult = GetLogFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFileFatturaPAbyIdSdi", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFileFatturaPAbyIdSdiRequest
        
        ''' <summary>
        ''' Four children; this request identifies its target with a numeric idSdi rather than a
        ''' string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' idSdi is a Long, so any value up to 9,223,372,036,854,775,807 fits; a non-numeric
        ''' identifier cannot be sent through this member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idSdi As Long
        
        ''' <summary>
        ''' estrazioneP7M is a Boolean, always present and False by default.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public estrazioneP7M As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments in body order; idSdi and estrazioneP7M are copied by value.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal idSdi As Long, ByVal estrazioneP7M As Boolean)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.idSdi = idSdi
            Me.estrazioneP7M = estrazioneP7M
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFileFatturaPAbyIdSdiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFileFatturaPAbyIdSdiResponse
        
        ''' <summary>
        ''' Object() result; item types must be checked before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFileFatturaPAbyIdSdiResult() As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Reference assignment.
        ''' </summary>
        Public Sub New(ByVal GetFileFatturaPAbyIdSdiResult() As Object)
            MyBase.New
            Me.GetFileFatturaPAbyIdSdiResult = GetFileFatturaPAbyIdSdiResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFileFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFileFatturaPARequest
        
        ''' <summary>
        ''' Same shape as GetFileFatturaPAbyIdSdiRequest except that idTransazione, a String, sits
        ''' at Order 2 in place of the Long idSdi.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idTransazione As String
        
        ''' <summary>
        ''' Boolean at Order 3, False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public estrazioneP7M As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow Orders 0 to 3.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal idTransazione As String, ByVal estrazioneP7M As Boolean)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.idTransazione = idTransazione
            Me.estrazioneP7M = estrazioneP7M
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFileFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFileFatturaPAResponse
        
        ''' <summary>
        ''' Object() result with no fixed item types.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFileFatturaPAResult() As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Reference kept.
        ''' </summary>
        Public Sub New(ByVal GetFileFatturaPAResult() As Object)
            MyBase.New
            Me.GetFileFatturaPAResult = GetFileFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFileEsitoFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFileEsitoFatturaPARequest
        
        ''' <summary>
        ''' Three children: credentials and idEsito.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' idEsito is a String at Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idEsito As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments in body order.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal idEsito As String)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.idEsito = idEsito
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFileEsitoFatturaPAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFileEsitoFatturaPAResponse
        
        ''' <summary>
        ''' Object() result of GetFileEsitoFatturaPA.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFileEsitoFatturaPAResult() As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array.
        ''' </summary>
        Public Sub New(ByVal GetFileEsitoFatturaPAResult() As Object)
            MyBase.New
            Me.GetFileEsitoFatturaPAResult = GetFileEsitoFatturaPAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStatoProcessoConservazione", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStatoProcessoConservazioneRequest
        
        ''' <summary>
        ''' Three children: credentials and identificativoSdi.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public identificativoSdi As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments mirror Orders 0 to 2.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal identificativoSdi As String)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.identificativoSdi = identificativoSdi
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStatoProcessoConservazioneResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStatoProcessoConservazioneResponse
        
        ''' <summary>
        ''' DataSet result with its schema.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetStatoProcessoConservazioneResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Reference kept.
        ''' </summary>
        Public Sub New(ByVal GetStatoProcessoConservazioneResult As System.Data.DataSet)
            MyBase.New
            Me.GetStatoProcessoConservazioneResult = GetStatoProcessoConservazioneResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRapportoVersamento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRapportoVersamentoRequest
        
        ''' <summary>
        ''' Three children; the last one is a string array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' listaIdRdV is sent as a sequence of string items written in index order, so the caller's
        ''' ordering is kept.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public listaIdRdV() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The list array is stored by reference, so the caller's later edits change the request.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal listaIdRdV() As String)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.listaIdRdV = listaIdRdV
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRapportoVersamentoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRapportoVersamentoResponse
        
        ''' <summary>
        ''' The result bytes arrive as base64 text and are decoded into this array; every 4
        ''' characters decode to at most 3 bytes, fewer when padding is present.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public GetRapportoVersamentoResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the byte array by reference.
        ''' </summary>
        Public Sub New(ByVal GetRapportoVersamentoResult() As Byte)
            MyBase.New
            Me.GetRapportoVersamentoResult = GetRapportoVersamentoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPacchettoDistribuzione", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPacchettoDistribuzioneRequest
        
        ''' <summary>
        ''' Ten children, Orders 0 to 9: credentials, two string arrays and six strings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' listaIdFattura and listaIdEsito are separate string arrays at Orders 2 and 3, each
        ''' written in index order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public listaIdFattura() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public listaIdEsito() As String
        
        ''' <summary>
        ''' nomeUtente and cognomeUtente at Orders 4 and 5.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public nomeUtente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public cognomeUtente As String
        
        ''' <summary>
        ''' Four strings at Orders 6 to 9, each Paese member placed just before its partner:
        ''' codiceFiscalePaese then codiceFiscale, partitaIvaPaese then partitaIva.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public codiceFiscalePaese As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public codiceFiscale As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public partitaIvaPaese As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public partitaIva As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Ten arguments in Order sequence; both string arrays and the byte array are kept by
        ''' reference.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal listaIdFattura() As String, ByVal listaIdEsito() As String, ByVal nomeUtente As String, ByVal cognomeUtente As String, ByVal codiceFiscalePaese As String, ByVal codiceFiscale As String, ByVal partitaIvaPaese As String, ByVal partitaIva As String)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.listaIdFattura = listaIdFattura
            Me.listaIdEsito = listaIdEsito
            Me.nomeUtente = nomeUtente
            Me.cognomeUtente = cognomeUtente
            Me.codiceFiscalePaese = codiceFiscalePaese
            Me.codiceFiscale = codiceFiscale
            Me.partitaIvaPaese = partitaIvaPaese
            Me.partitaIva = partitaIva
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPacchettoDistribuzioneResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPacchettoDistribuzioneResponse
        
        ''' <summary>
        ''' Byte array result decoded from base64; a 40-character element yields at most 30 bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public GetPacchettoDistribuzioneResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Reference assignment of the result bytes.
        ''' </summary>
        Public Sub New(ByVal GetPacchettoDistribuzioneResult() As Byte)
            MyBase.New
            Me.GetPacchettoDistribuzioneResult = GetPacchettoDistribuzioneResult
        End Sub
    End Class
    
End Namespace
