' Defines the XML and message contracts a client uses to exchange data with a remote SOAP service.
' The response classes extend StandardResponse, add typed payload properties, and report each
' assignment through the inherited RaisePropertyChanged. The request classes are WCF message
' contracts. Each one's fields become the ordered children of a wrapper element named after an
' operation, and its byte arrays travel as base64 text. A caller fills a request through its full
' constructor, the service client serializes it, and the reply is deserialized into one of the
' response classes. XmlSerializer uses each class's parameterless constructor and property setters
' during that step.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
    
    ''' <summary>
    ''' Response envelope whose payload is one EmailBlackListResponse. Status members come from
    ''' StandardResponse, and XmlSerializer writes base-class members before the Data element
    ''' declared here. The XmlType namespace must match the service schema, or the Data element is
    ''' not recognized on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GenericStandardResponseOfEmailBlackListResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Backing store for Data. It stays Nothing when the reply has no Data element, so callers
        ''' must check it before use.
        ''' </summary>
        Private dataField As EmailBlackListResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Data() As EmailBlackListResponse
            Get
                Return Me.dataField
            End Get
            Set
                ' The value is stored before the notification is raised, so a listener that reads
                ' Data inside the handler already sees the new value.
                Me.dataField = value
                ' The name is passed as a literal string, so renaming the property without
                ' changing this text would notify listeners under a stale name. The event is
                ' raised on every assignment, including when the same value is assigned again and
                ' when the deserializer fills the object.
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GenericStandardResponseOfElectronicInvoiceResponseFile
        Inherits StandardResponse
        
        ''' <summary>
        ''' Holds the ElectronicInvoiceResponseFile payload. It is Nothing until a setter or the
        ''' deserializer assigns it.
        ''' </summary>
        Private dataField As ElectronicInvoiceResponseFile
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Data() As ElectronicInvoiceResponseFile
            Get
                Return Me.dataField
            End Get
            Set
                ' The same store-then-notify order as the other response classes, so a bound view
                ' refreshes after the new file object is in place.
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GenericStandardResponseOfListOfAttachmentsResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Holds the attachment list as an array. Because Data is marked XmlArray, the items sit
        ''' inside one Data wrapper element rather than repeating directly under the response.
        ''' </summary>
        Private dataField() As AttachmentsResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Data() As AttachmentsResponse()
            Get
                Return Me.dataField
            End Get
            Set
                ' The array reference itself is kept, not copied. Changing elements of the array
                ' afterward changes what this response holds, but it raises no notification,
                ' because only assigning a whole new array goes through this setter.
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ConfigurationAccountingNotesResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Order 0 places DefaultInvoiceState first among this class's own elements, after the
        ''' inherited StandardResponse members. Once any member uses Order, XmlSerializer requires
        ''' every serialized member of the class to declare one.
        ''' </summary>
        Private defaultInvoiceStateField As String
        
        ''' <summary>
        ''' A plain string with no format enforced here; whatever text the service sends is stored
        ''' unchanged.
        ''' </summary>
        Private metadataInvoiceStateField As String
        
        ''' <summary>
        ''' Per-entry description and visibility data, serialized as a wrapper element containing
        ''' InvoiceAccountingNotesData items. It is Nothing when the reply carries no such element.
        ''' </summary>
        Private metadataDescriptionAndVisibilityField() As InvoiceAccountingNotesData
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DefaultInvoiceState() As String
            Get
                Return Me.defaultInvoiceStateField
            End Get
            Set
                ' The notification names match the property names exactly, so code that filters
                ' PropertyChanged events can compare them against these literal strings.
                Me.defaultInvoiceStateField = value
                Me.RaisePropertyChanged("DefaultInvoiceState")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property MetadataInvoiceState() As String
            Get
                Return Me.metadataInvoiceStateField
            End Get
            Set
                ' Assigning Nothing still raises the change notification, which a listener can use
                ' to clear the state it shows.
                Me.metadataInvoiceStateField = value
                Me.RaisePropertyChanged("MetadataInvoiceState")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
        Public Property MetadataDescriptionAndVisibility() As InvoiceAccountingNotesData()
            Get
                Return Me.metadataDescriptionAndVisibilityField
            End Get
            Set
                ' Replacing the whole array raises a notification, but editing items inside the
                ' existing array does not, so callers that change entries must reassign the array
                ' to notify listeners.
                Me.metadataDescriptionAndVisibilityField = value
                Me.RaisePropertyChanged("MetadataDescriptionAndVisibility")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GenericStandardResponseOfBoolean
        Inherits StandardResponse
        
        ''' <summary>
        ''' Unlike the reference-typed payloads, this Boolean defaults to False. A reply with no
        ''' Data element therefore reads as False and cannot be told apart from an explicit false.
        ''' </summary>
        Private dataField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Data() As Boolean
            Get
                Return Me.dataField
            End Get
            Set
                ' Value-type assignment copies the Boolean, so later changes by the caller never
                ' reach this field without another set and notification.
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckClienteFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckClienteFatturaPARequest
        
        ''' <summary>
        ''' With IsWrapped true, the body is one CheckClienteFatturaPA element, and codiceCliente is
        ''' its first child because of Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        ''' <summary>
        ''' DataType base64Binary makes the byte array travel as base64 text. The field is public,
        ''' so anything assigned here is sent as-is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer and the message formatter create an
        ''' empty instance and fill the public fields afterward.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The convenience constructor copies both arguments straight into the fields without
        ''' checking them, so Nothing or an empty array is passed on unchanged.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte)
            MyBase.New
            Me.codiceCliente = codiceCliente
            ' Only the array reference is stored. If the caller clears or changes the same array
            ' before the message is sent, the changed bytes are what get serialized.
            Me.passwordServizi = passwordServizi
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetInfoCodiceIPAFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetInfoCodiceIPAFatturaPARequest
        
        ''' <summary>
        ''' The element order 0, 1, 2 here must match the sequence the service expects inside the
        ''' GetInfoCodiceIPAFatturaPA wrapper. Reordering these Order values changes the wire
        ''' format.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' codiceUnivocoUfficio is the third body element. A Nothing value is still accepted by the
        ''' constructor and assigned without checks.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public codiceUnivocoUfficio As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are assigned in declaration order with no validation, so the object is ready
        ''' to send right after construction.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUnivocoUfficio As String)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.codiceUnivocoUfficio = codiceUnivocoUfficio
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetInfoUfficiDestinatariFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetInfoUfficiDestinatariFatturaPARequest
        
        ''' <summary>
        ''' Same credential pair as the other codiceCliente-based requests, wrapped in a
        ''' GetInfoUfficiDestinatariFatturaPA element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' codiceFiscale follows the credentials as body element 2 and is sent as plain text with
        ''' no format check here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public codiceFiscale As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the three values as given. The byte array is shared with the caller, not
        ''' duplicated.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceFiscale As String)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.codiceFiscale = codiceFiscale
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUrlLoginUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUrlLoginUserRequest
        
        ''' <summary>
        ''' This request carries two credential sets: codiceCliente with passwordServizi at
        ''' positions 0–1, and username with password at positions 3–4.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        ''' <summary>
        ''' urlClient sits between the two credential sets at Order 2. Its position in the wrapper
        ''' is fixed by that value, not by where the field is declared.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public urlClient As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public username As String
        
        ''' <summary>
        ''' The second byte array is also sent as base64 text, independently of passwordServizi.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order mirrors the Order values 0 through 4, so a positional call fills the
        ''' fields in wire order.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal urlClient As String, ByVal username As String, ByVal password() As Byte)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
            Me.urlClient = urlClient
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetFirmatario", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SetFirmatarioRequest
        
        ''' <summary>
        ''' Credentials come first in the SetFirmatario wrapper, as username at Order 0 and password
        ''' at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' firmatario is a complex type, serialized as a nested element in third position. When it
        ''' is Nothing, no content is sent for it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public firmatario As Firmatario
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps references to both the password array and the Firmatario object, so changes to
        ''' either before sending appear in the message.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password() As Byte, ByVal firmatario As Firmatario)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.firmatario = firmatario
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSoggettiFirmatarioFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSoggettiFirmatarioFatturaPARequest
        
        ''' <summary>
        ''' Same username and password layout as SetFirmatarioRequest, under a
        ''' GetSoggettiFirmatarioFatturaPA wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' The identifier travels as a string in third position. No conversion or trimming happens
        ''' here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idFirmatario As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A direct field assignment constructor. Any argument may be Nothing.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password() As Byte, ByVal idFirmatario As String)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.idFirmatario = idFirmatario
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PutSoggettiFirmatarioFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PutSoggettiFirmatarioFatturaPARequest
        
        ''' <summary>
        ''' Body layout: username, password, then a ParametriSoggettoFirmatario object in that fixed
        ''' order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' soggetto is written as a nested element with its own child elements, defined by its own
        ''' type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public soggetto As ParametriSoggettoFirmatario
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The soggetto reference is kept as passed, so the caller should finish filling it before
        ''' the request is sent.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password() As Byte, ByVal soggetto As ParametriSoggettoFirmatario)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.soggetto = soggetto
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSoggettoFirmatarioFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteSoggettoFirmatarioFatturaPARequest
        
        ''' <summary>
        ''' The wrapper element is DeleteSoggettoFirmatarioFatturaPA, and it holds the same
        ''' credential pair as the other username-based requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' idSoggettoFirmatario is the only body element after the credentials.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idSoggettoFirmatario As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the arguments unchanged. An empty string is sent as an empty element, not left
        ''' out.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password() As Byte, ByVal idSoggettoFirmatario As String)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.idSoggettoFirmatario = idSoggettoFirmatario
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetParametriServizioSdC", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetParametriServizioSdCRequest
        
        ''' <summary>
        ''' Credentials first, then the client identifier, inside a GetParametriServizioSdC wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' idCliente is a string at Order 2. Both this class and GetTipologieFatturaPARequest use
        ''' the same three-field layout, with different wrapper names.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idCliente As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Mirrors the field order, so the positional arguments line up with the wire order.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTipologieFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTipologieFatturaPARequest
        
        ''' <summary>
        ''' Same shape as GetParametriServizioSdCRequest. Only the WrapperName differs, and that
        ''' alone selects the operation on the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' The client identifier sits in third position under the GetTipologieFatturaPA wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public idCliente As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the arguments directly. The password array is shared with the caller.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCodiciUfficioAccreditati", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCodiciUfficioAccreditatiRequest
        
        ''' <summary>
        ''' Carries only credentials, so the GetCodiciUfficioAccreditati wrapper holds exactly two
        ''' child elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' With no other parameters, these credentials are the whole request body.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password() As Byte)
            MyBase.New
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNomeFileZipFatturaPA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetNomeFileZipFatturaPARequest
        
        ''' <summary>
        ''' The GetNomeFileZipFatturaPA wrapper holds just codiceCliente and passwordServizi, in
        ''' that order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public codiceCliente As String
        
        ''' <summary>
        ''' Sent as base64 text. A Nothing array leaves the element without content, while an empty
        ''' array encodes to an empty string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public passwordServizi() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields as given and copies nothing.
        ''' </summary>
        Public Sub New(ByVal codiceCliente As String, ByVal passwordServizi() As Byte)
            MyBase.New
            Me.codiceCliente = codiceCliente
            Me.passwordServizi = passwordServizi
        End Sub
    End Class
    
End Namespace
