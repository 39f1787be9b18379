' Gives the program a blocking, typed client for the DOC hub SOAP service: each operation of the
' SolutionDOC_HubSoap contract is a method here that hands its arguments to the WCF channel held
' by ClientBase and returns the reply unchanged. Two calling styles live side by side. Operations
' that take an Auth or AuthUser object pass straight through. Operations that use a wrapped
' request message come in pairs: an interface member that forwards the whole message, and a flat
' overload that fills the message from loose arguments, sends it through that member and unwraps
' the single result field. ClientBase creates the channel on first use and every later call on the
' same instance reuses it, so a transport failure or SOAP fault surfaces as an exception from
' whichever method was called, and a faulted instance has to be aborted and replaced rather than
' reused.
Option Strict On
Option Explicit On


Namespace DorvoRoDocHubWS
    
    ''' <summary>
    ''' Proxy class that both inherits ClientBase for the contract and implements the contract
    ''' itself, so callers can hold it either as this class or as the SolutionDOC_HubSoap interface.
    ''' DebuggerStepThrough makes the debugger step over these forwarders into the caller rather
    ''' than into each one-line body. Credentials take four shapes across the members: an Auth
    ''' object, an AuthUser object, a codiceCliente with a passwordServizi byte array, or a username
    ''' with a password byte array. Each method passes its credentials through unchanged and does no
    ''' local validation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SolutionDOC_HubSoapClient
        Inherits System.ServiceModel.ClientBase(Of FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap)
        Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap
        
        ''' <summary>
        ''' Takes binding, address and behaviours from the endpoint declared for this contract in
        ''' the application configuration; ClientBase throws InvalidOperationException when no such
        ''' endpoint exists, or when there are several and none is named.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the client endpoint element with this name from configuration and takes both
        ''' binding and address from it, so the name must match a configured endpoint for this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configured endpoint for binding and behaviours but replaces its address
        ''' with this string. The string has to be a valid absolute URI, because ClientBase turns it
        ''' into an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready EndpointAddress, which can also carry an
        ''' identity and address headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code with no configuration lookup. Timeouts, security and
        ''' message size quotas come only from this Binding, so large file replies need a binding
        ''' with a big enough MaxReceivedMessageSize.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sends only the Auth object and returns the GenericStandardResponseOfBoolean exactly as
        ''' received. The boolean and any error data inside it are not inspected here, so a negative
        ''' answer comes back as data, not as an exception.
        ''' </summary>
        Public Function GetAuthorizationAccountingNotes(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.GenericStandardResponseOfBoolean Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetAuthorizationAccountingNotes
            Return MyBase.Channel.GetAuthorizationAccountingNotes(paramAuth)
        End Function
        
        ''' <summary>
        ''' Reads the accounting-notes configuration for one TipoFattura value; the enum is
        ''' serialized as the contract defines it. Its counterpart by name,
        ''' SetConfigurationAccountingNotes, writes a ConfigurationAccountingNotesRequest back.
        ''' </summary>
        Public Function GetConfigurationAccountingNotes(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal invoiceType As FatturaPaWS.DorvoRoDocHubWS.TipoFattura) As FatturaPaWS.DorvoRoDocHubWS.ConfigurationAccountingNotesResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetConfigurationAccountingNotes
            Return MyBase.Channel.GetConfigurationAccountingNotes(paramAuth, invoiceType)
        End Function
        
        ''' <summary>
        ''' Writes accounting-notes configuration. The StandardResponse is returned unchecked, so a
        ''' service-side rejection reaches the caller as a response value, while transport problems
        ''' and SOAP faults reach it as exceptions from the channel.
        ''' </summary>
        Public Function SetConfigurationAccountingNotes(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal param As FatturaPaWS.DorvoRoDocHubWS.ConfigurationAccountingNotesRequest) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetConfigurationAccountingNotes
            Return MyBase.Channel.SetConfigurationAccountingNotes(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Sends an ActiveInvoiceAccountingNotesRequest with the Auth object. As with the other Set
        ''' operations, any merging with existing data happens on the service, not in this client.
        ''' </summary>
        Public Function SetActiveInvoiceAccountingNotes(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal param As FatturaPaWS.DorvoRoDocHubWS.ActiveInvoiceAccountingNotesRequest) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetActiveInvoiceAccountingNotes
            Return MyBase.Channel.SetActiveInvoiceAccountingNotes(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Uploads an attachment described by AttachmentRequest in a single SOAP message. The file
        ''' bytes it carries count against the service's message size limits, since this client does
        ''' no chunking.
        ''' </summary>
        Public Function SetAttachment(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal request As FatturaPaWS.DorvoRoDocHubWS.AttachmentRequest) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetAttachment
            Return MyBase.Channel.SetAttachment(paramAuth, request)
        End Function
        
        ''' <summary>
        ''' Changes only the description of an existing attachment, identified inside
        ''' AttachmentDescriptionRequest; no local lookup checks that the attachment exists.
        ''' </summary>
        Public Function UpdateAttachmentDescription(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal request As FatturaPaWS.DorvoRoDocHubWS.AttachmentDescriptionRequest) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.UpdateAttachmentDescription
            Return MyBase.Channel.UpdateAttachmentDescription(paramAuth, request)
        End Function
        
        ''' <summary>
        ''' Lists attachments matching AttachmentsRequest. The list comes back wrapped in
        ''' GenericStandardResponseOfListOfAttachmentsResponse, so callers read both the status
        ''' fields and the list from that wrapper.
        ''' </summary>
        Public Function GetListAttachments(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal request As FatturaPaWS.DorvoRoDocHubWS.AttachmentsRequest) As FatturaPaWS.DorvoRoDocHubWS.GenericStandardResponseOfListOfAttachmentsResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetListAttachments
            Return MyBase.Channel.GetListAttachments(paramAuth, request)
        End Function
        
        ''' <summary>
        ''' Fetches one attachment's file by AttachmentIdentifier. The whole file arrives in one
        ''' reply, so a file larger than the binding's MaxReceivedMessageSize fails with a
        ''' CommunicationException instead of returning partial data.
        ''' </summary>
        Public Function GetFileAttachment(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal request As FatturaPaWS.DorvoRoDocHubWS.AttachmentIdentifier) As FatturaPaWS.DorvoRoDocHubWS.GenericStandardResponseOfElectronicInvoiceResponseFile Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetFileAttachment
            Return MyBase.Channel.GetFileAttachment(paramAuth, request)
        End Function
        
        ''' <summary>
        ''' Takes the same AttachmentIdentifier type as GetFileAttachment, so an identifier read
        ''' from GetListAttachments can be used for both fetch and delete; the delete outcome is a
        ''' StandardResponse.
        ''' </summary>
        Public Function DeleteFileAttachment(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal request As FatturaPaWS.DorvoRoDocHubWS.AttachmentIdentifier) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.DeleteFileAttachment
            Return MyBase.Channel.DeleteFileAttachment(paramAuth, request)
        End Function
        
        ''' <summary>
        ''' Unlike most operations here it authenticates with AuthUser, not Auth; the filter type
        ''' EmailBlackListFilter is shared with DeleteEmailBlackList.
        ''' </summary>
        Public Function GetEmailBlackList(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal param As FatturaPaWS.DorvoRoDocHubWS.EmailBlackListFilter) As FatturaPaWS.DorvoRoDocHubWS.GenericStandardResponseOfEmailBlackListResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetEmailBlackList
            Return MyBase.Channel.GetEmailBlackList(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Writes an EmailBlackList entry set under AuthUser credentials; the request object is
        ''' forwarded unchanged and the result is a plain StandardResponse.
        ''' </summary>
        Public Function SetEmailBlackList(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal param As FatturaPaWS.DorvoRoDocHubWS.EmailBlackList) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetEmailBlackList
            Return MyBase.Channel.SetEmailBlackList(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Removes blacklist entries that match EmailBlackListFilter, the same filter type
        ''' GetEmailBlackList reads with, so a filter can be checked with the Get call before
        ''' deleting.
        ''' </summary>
        Public Function DeleteEmailBlackList(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal param As FatturaPaWS.DorvoRoDocHubWS.EmailBlackListFilter) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.DeleteEmailBlackList
            Return MyBase.Channel.DeleteEmailBlackList(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Uses ElectronicInvoiceEmailFilter with Auth, the same filter type as
        ''' SetUnlockBlackListEmails and GetElectronicInvoiceEmails, so one filter instance can
        ''' drive the listing and both state changes.
        ''' </summary>
        Public Function SetBlockElectronicInvoiceEmails(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceEmailFilter) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetBlockElectronicInvoiceEmails
            Return MyBase.Channel.SetBlockElectronicInvoiceEmails(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' Counterpart by name of SetBlockElectronicInvoiceEmails, taking the same filter type.
        ''' This client keeps no state between the two calls, so whatever block state exists lives
        ''' on the service.
        ''' </summary>
        Public Function SetUnlockBlackListEmails(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceEmailFilter) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetUnlockBlackListEmails
            Return MyBase.Channel.SetUnlockBlackListEmails(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and no credentials and returns the service's string as is. Because it
        ''' goes over the same channel as every other call, it also opens that channel the first
        ''' time it is used.
        ''' </summary>
        Public Function ContattoHub() As String Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.ContattoHub
            Return MyBase.Channel.ContattoHub
        End Function
        
        ''' <summary>
        ''' Message-level form of the operation. EditorBrowsable Advanced can hide it from
        ''' IntelliSense in favour of the flat overload below, but it still implements the contract
        ''' and suits callers that already hold a CheckClienteFatturaPARequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckClienteFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.CheckClienteFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.CheckClienteFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.CheckClienteFatturaPA
            Return MyBase.Channel.CheckClienteFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Flat overload: builds the request message from loose arguments, sends it through the
        ''' message-level member and returns only the result field. The passwordServizi bytes go
        ''' into the message as given; no encoding or hashing happens here.
        ''' </summary>
        Public Function CheckClienteFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte) As String
            ' A fresh request object per call, so concurrent calls on the same client never share
            ' message state.
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.CheckClienteFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.CheckClienteFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            ' The cast to the contract interface always succeeds because this class implements it,
            ' and it binds the call to the Implements member that takes the request message, so
            ' flat and message callers share one path to Channel.
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.CheckClienteFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).CheckClienteFatturaPA(inValue)
            ' Only the result member is handed back. The response object is read without a Nothing
            ' check, so a Nothing response would surface here as a NullReferenceException.
            Return retVal.CheckClienteFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form, hidden from IntelliSense as Advanced; it passes the
        ''' GetInfoCodiceIPAFatturaPARequest unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetInfoCodiceIPAFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetInfoCodiceIPAFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.GetInfoCodiceIPAFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetInfoCodiceIPAFatturaPA
            Return MyBase.Channel.GetInfoCodiceIPAFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Flat overload that adds codiceUnivocoUfficio to the usual codiceCliente and
        ''' passwordServizi pair. The result is an untyped Object() whose element types are fixed
        ''' only by the service contract, so callers must cast each element themselves.
        ''' </summary>
        Public Function GetInfoCodiceIPAFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUnivocoUfficio As String) As Object()
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetInfoCodiceIPAFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.GetInfoCodiceIPAFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.codiceUnivocoUfficio = codiceUnivocoUfficio
            ' Routed through the interface member, as in the other flat overloads, so only one
            ' code path reaches Channel.
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetInfoCodiceIPAFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetInfoCodiceIPAFatturaPA(inValue)
            Return retVal.GetInfoCodiceIPAFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetInfoUfficiDestinatariFatturaPARequest; hidden as Advanced in
        ''' favour of the flat overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetInfoUfficiDestinatariFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetInfoUfficiDestinatariFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.GetInfoUfficiDestinatariFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetInfoUfficiDestinatariFatturaPA
            Return MyBase.Channel.GetInfoUfficiDestinatariFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Same shape as GetInfoCodiceIPAFatturaPA, but the third string is codiceFiscale. Both are
        ''' String, so swapping the two methods or their third arguments compiles without complaint;
        ''' the result is again an untyped Object().
        ''' </summary>
        Public Function GetInfoUfficiDestinatariFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceFiscale As String) As Object()
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetInfoUfficiDestinatariFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.GetInfoUfficiDestinatariFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.codiceFiscale = codiceFiscale
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetInfoUfficiDestinatariFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetInfoUfficiDestinatariFatturaPA(inValue)
            Return retVal.GetInfoUfficiDestinatariFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Sends a GetServicePackageInfoRequest with Auth and returns the typed response untouched.
        ''' </summary>
        Public Function GetServicePackageInfo(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetServicePackageInfoRequest) As FatturaPaWS.DorvoRoDocHubWS.GetServicePackageInfoResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetServicePackageInfo
            Return MyBase.Channel.GetServicePackageInfo(paramAuth, request)
        End Function
        
        ''' <summary>
        ''' Submits a SendInvoice payload in one SOAP message and returns SendInvoiceResponse
        ''' unchecked. Whether the invoice was accepted has to be read from that response; only
        ''' transport errors and SOAP faults raise exceptions here.
        ''' </summary>
        Public Function SendElectronicInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramInvoice As FatturaPaWS.DorvoRoDocHubWS.SendInvoice) As FatturaPaWS.DorvoRoDocHubWS.SendInvoiceResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SendElectronicInvoice
            Return MyBase.Channel.SendElectronicInvoice(paramAuth, paramInvoice)
        End Function
        
        ''' <summary>
        ''' Authorization check returning AuthorizationResponse, the same response type as
        ''' GetAuthorizationSendEmail, so callers can handle both checks with the same code.
        ''' </summary>
        Public Function GetAuthorizationVatGroup(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.AuthorizationResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetAuthorizationVatGroup
            Return MyBase.Channel.GetAuthorizationVatGroup(paramAuth)
        End Function
        
        ''' <summary>
        ''' Non-paged listing by ElectronicInvoiceFilter. GetElectronicInvoicesPaged takes a
        ''' different filter type, ElectronicInvoiceListWsFilter, and returns a paged response type,
        ''' so the two calls do not share request objects.
        ''' </summary>
        Public Function GetElectronicInvoices(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceFilter) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoices
            Return MyBase.Channel.GetElectronicInvoices(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' Downloads an invoice file described by FileInvoice. The reply is a FileResponse holding
        ''' the whole file, so reply size is capped by the binding's MaxReceivedMessageSize.
        ''' </summary>
        Public Function GetFileElectronicInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramFileInvoice As FatturaPaWS.DorvoRoDocHubWS.FileInvoice) As FatturaPaWS.DorvoRoDocHubWS.FileResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetFileElectronicInvoice
            Return MyBase.Channel.GetFileElectronicInvoice(paramAuth, paramFileInvoice)
        End Function
        
        ''' <summary>
        ''' Paged variant of the invoice listing. Page selection travels inside
        ''' ElectronicInvoiceListWsFilter; this client keeps no cursor, so each page is an
        ''' independent call with its own filter.
        ''' </summary>
        Public Function GetElectronicInvoicesPaged(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal param As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceListWsFilter) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoicePagedResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoicesPaged
            Return MyBase.Channel.GetElectronicInvoicesPaged(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Returns log entries matching ElectronicInvoiceLogFilter as an
        ''' ElectronicInvoiceLogResponse; filtering happens entirely on the service side.
        ''' </summary>
        Public Function GetElectronicInvoiceLogs(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceLogFilter) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceLogResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoiceLogs
            Return MyBase.Channel.GetElectronicInvoiceLogs(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' Lists outcome records by ElectronicInvoiceOutcomeFilter. An individual outcome file is
        ''' then fetched with GetFileElectronicInvoiceOutcome, which takes a FileOutcome argument.
        ''' </summary>
        Public Function GetElectronicInvoiceOutcomes(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceOutcomeFilter) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceOutcomeResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoiceOutcomes
            Return MyBase.Channel.GetElectronicInvoiceOutcomes(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' Returns the same FileResponse type as GetFileElectronicInvoice, so callers can share
        ''' file-saving code between invoice and outcome downloads.
        ''' </summary>
        Public Function GetFileElectronicInvoiceOutcome(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramFileOutcome As FatturaPaWS.DorvoRoDocHubWS.FileOutcome) As FatturaPaWS.DorvoRoDocHubWS.FileResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetFileElectronicInvoiceOutcome
            Return MyBase.Channel.GetFileElectronicInvoiceOutcome(paramAuth, paramFileOutcome)
        End Function
        
        ''' <summary>
        ''' Requests a PDF rendering chosen by ElectronicInvoiceFilterPdf. The rendered content
        ''' comes back inside ElectronicInvoicePdfResponse in one message.
        ''' </summary>
        Public Function GetElectronicInvoiceToPdf(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceFilterPdf) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoicePdfResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoiceToPdf
            Return MyBase.Channel.GetElectronicInvoiceToPdf(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' Message-level form for GetUrlLoginUserRequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUrlLoginUser(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetUrlLoginUserRequest) As FatturaPaWS.DorvoRoDocHubWS.GetUrlLoginUserResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetUrlLoginUser
            Return MyBase.Channel.GetUrlLoginUser(request)
        End Function
        
        ''' <summary>
        ''' Flat overload carrying two credential pairs: codiceCliente with passwordServizi, and
        ''' username with password, plus urlClient. The two byte arrays have the same type, so
        ''' passing them in the wrong order compiles silently; named arguments avoid that.
        ''' </summary>
        Public Function GetUrlLoginUser(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal urlClient As String, ByVal username As String, ByVal password() As Byte) As String
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetUrlLoginUserRequest = New FatturaPaWS.DorvoRoDocHubWS.GetUrlLoginUserRequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.urlClient = urlClient
            inValue.username = username
            inValue.password = password
            ' Returns the bare string result, so any error the service reports inside it reaches
            ' the caller as an ordinary string, not as an exception.
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetUrlLoginUserResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetUrlLoginUser(inValue)
            Return retVal.GetUrlLoginUserResult
        End Function
        
        ''' <summary>
        ''' Creates a draft from an UploadElectronicInvoiceRequest. It uses the same request and
        ''' response types as UpdateDraftElectronicInvoice, so which operation is called decides
        ''' between create and update, not the payload type.
        ''' </summary>
        Public Function InsertDraftElectronicInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal uploadRequest As FatturaPaWS.DorvoRoDocHubWS.UploadElectronicInvoiceRequest) As FatturaPaWS.DorvoRoDocHubWS.UploadElectronicInvoiceResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.InsertDraftElectronicInvoice
            Return MyBase.Channel.InsertDraftElectronicInvoice(paramAuth, uploadRequest)
        End Function
        
        ''' <summary>
        ''' Update form of the draft upload; it shares request and response types with
        ''' InsertDraftElectronicInvoice and sends the payload unchanged.
        ''' </summary>
        Public Function UpdateDraftElectronicInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal uploadRequest As FatturaPaWS.DorvoRoDocHubWS.UploadElectronicInvoiceRequest) As FatturaPaWS.DorvoRoDocHubWS.UploadElectronicInvoiceResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.UpdateDraftElectronicInvoice
            Return MyBase.Channel.UpdateDraftElectronicInvoice(paramAuth, uploadRequest)
        End Function
        
        ''' <summary>
        ''' Deletes a draft addressed by the transactionId string, passed as is with no local format
        ''' check; the outcome comes back as a StandardResponse.
        ''' </summary>
        Public Function DeleteDraftElectronicInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal transactionId As String) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.DeleteDraftElectronicInvoice
            Return MyBase.Channel.DeleteDraftElectronicInvoice(paramAuth, transactionId)
        End Function
        
        ''' <summary>
        ''' Downloads a draft by transactionId. The compressed flag is sent as given, and the
        ''' returned FileResponse holds whatever form the service produced for that flag.
        ''' </summary>
        Public Function DownloadDraftElectronicInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal transactionId As String, ByVal compressed As Boolean) As FatturaPaWS.DorvoRoDocHubWS.FileResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.DownloadDraftElectronicInvoice
            Return MyBase.Channel.DownloadDraftElectronicInvoice(paramAuth, transactionId, compressed)
        End Function
        
        ''' <summary>
        ''' Lists drafts by ElectronicInvoiceDraftFilter and returns the same
        ''' ElectronicInvoiceResponse type as GetElectronicInvoices, so existing result-handling
        ''' code can be reused for drafts.
        ''' </summary>
        Public Function GetDraftElectronicInvoices(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceDraftFilter) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetDraftElectronicInvoices
            Return MyBase.Channel.GetDraftElectronicInvoices(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' Single-draft lookup by transactionId. It returns the list-style
        ''' ElectronicInvoiceResponse, so callers read the draft from inside that wrapper.
        ''' </summary>
        Public Function GetDraftElectronicInvoiceById(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal transactionId As String) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetDraftElectronicInvoiceById
            Return MyBase.Channel.GetDraftElectronicInvoiceById(paramAuth, transactionId)
        End Function
        
        ''' <summary>
        ''' Lists invoice e-mails by ElectronicInvoiceEmailFilter, the same filter type used by the
        ''' block and unlock calls above.
        ''' </summary>
        Public Function GetElectronicInvoiceEmails(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceEmailFilter) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceEmailResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoiceEmails
            Return MyBase.Channel.GetElectronicInvoiceEmails(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' Sends an e-mail described by the SendEmail object. The parameter type shares the
        ''' method's name, and VB resolves it as the type because it appears in an As clause.
        ''' </summary>
        Public Function SendEmail(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramEmail As FatturaPaWS.DorvoRoDocHubWS.SendEmail) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SendEmail
            Return MyBase.Channel.SendEmail(paramAuth, paramEmail)
        End Function
        
        ''' <summary>
        ''' Fetches a file selected by InvoiceMode under AuthUser credentials; the reply type
        ''' FileResponseInvoiceEmail differs from the FileResponse used by other downloads.
        ''' </summary>
        Public Function GetFileElectronicInvoiceEmail(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal paramInvoiceMode As FatturaPaWS.DorvoRoDocHubWS.InvoiceMode) As FatturaPaWS.DorvoRoDocHubWS.FileResponseInvoiceEmail Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetFileElectronicInvoiceEmail
            Return MyBase.Channel.GetFileElectronicInvoiceEmail(paramAuth, paramInvoiceMode)
        End Function
        
        ''' <summary>
        ''' Lists invoices for an Invoice argument under AuthUser credentials and returns the shared
        ''' ElectronicInvoiceResponse type.
        ''' </summary>
        Public Function GetListElectronicInvoicesEmail(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal paramInvoice As FatturaPaWS.DorvoRoDocHubWS.Invoice) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetListElectronicInvoicesEmail
            Return MyBase.Channel.GetListElectronicInvoicesEmail(paramAuth, paramInvoice)
        End Function
        
        ''' <summary>
        ''' Authorization check for e-mail sending; it returns AuthorizationResponse like
        ''' GetAuthorizationVatGroup.
        ''' </summary>
        Public Function GetAuthorizationSendEmail(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.AuthorizationResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetAuthorizationSendEmail
            Return MyBase.Channel.GetAuthorizationSendEmail(paramAuth)
        End Function
        
        ''' <summary>
        ''' Reads the e-mail template under Auth credentials; SetTemplateEmail writes one back from
        ''' a Personalization object.
        ''' </summary>
        Public Function GetTemplateEmail(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.TemplateResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetTemplateEmail
            Return MyBase.Channel.GetTemplateEmail(paramAuth)
        End Function
        
        ''' <summary>
        ''' Writes e-mail template settings from Personalization and returns a StandardResponse
        ''' without inspecting it.
        ''' </summary>
        Public Function SetTemplateEmail(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramPersonalization As FatturaPaWS.DorvoRoDocHubWS.Personalization) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetTemplateEmail
            Return MyBase.Channel.SetTemplateEmail(paramAuth, paramPersonalization)
        End Function
        
        ''' <summary>
        ''' Reads viewer templates matching TemplateFilter under AuthUser credentials; it returns
        ''' TemplateViewerResponse, as GetCustomerTemplateViewer does.
        ''' </summary>
        Public Function GetTemplateViewer(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.TemplateFilter) As FatturaPaWS.DorvoRoDocHubWS.TemplateViewerResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetTemplateViewer
            Return MyBase.Channel.GetTemplateViewer(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' Takes no filter, only Auth, and returns the same TemplateViewerResponse type as
        ''' GetTemplateViewer.
        ''' </summary>
        Public Function GetCustomerTemplateViewer(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.TemplateViewerResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetCustomerTemplateViewer
            Return MyBase.Channel.GetCustomerTemplateViewer(paramAuth)
        End Function
        
        ''' <summary>
        ''' Writes a TemplateViewer object under Auth. It shares no state with the two Get calls;
        ''' each call is independent.
        ''' </summary>
        Public Function SetTemplateViewer(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal template As FatturaPaWS.DorvoRoDocHubWS.TemplateViewer) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetTemplateViewer
            Return MyBase.Channel.SetTemplateViewer(paramAuth, template)
        End Function
        
        ''' <summary>
        ''' Message-level form for SetFirmatarioRequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetFirmatario(ByVal request As FatturaPaWS.DorvoRoDocHubWS.SetFirmatarioRequest) As FatturaPaWS.DorvoRoDocHubWS.SetFirmatarioResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetFirmatario
            Return MyBase.Channel.SetFirmatario(request)
        End Function
        
        ''' <summary>
        ''' Flat overload authenticating with username and a password byte array rather than
        ''' codiceCliente and passwordServizi; the Firmatario object is placed into the request
        ''' unchanged.
        ''' </summary>
        Public Function SetFirmatario(ByVal username As String, ByVal password() As Byte, ByVal firmatario As FatturaPaWS.DorvoRoDocHubWS.Firmatario) As FatturaPaWS.DorvoRoDocHubWS.FirmatarioResponse
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.SetFirmatarioRequest = New FatturaPaWS.DorvoRoDocHubWS.SetFirmatarioRequest()
            inValue.username = username
            inValue.password = password
            inValue.firmatario = firmatario
            ' Unwraps SetFirmatarioResult, a typed FirmatarioResponse, unlike the bare strings
            ' most flat overloads return.
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.SetFirmatarioResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).SetFirmatario(inValue)
            Return retVal.SetFirmatarioResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetSoggettiFirmatarioFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSoggettiFirmatarioFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetSoggettiFirmatarioFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.GetSoggettiFirmatarioFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetSoggettiFirmatarioFatturaPA
            Return MyBase.Channel.GetSoggettiFirmatarioFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet deserialized from the reply. Its table and column layout is defined by
        ''' the service, so callers must look tables and columns up by name rather than rely on
        ''' anything fixed here.
        ''' </summary>
        Public Function GetSoggettiFirmatarioFatturaPA(ByVal username As String, ByVal password() As Byte, ByVal idFirmatario As String) As System.Data.DataSet
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetSoggettiFirmatarioFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.GetSoggettiFirmatarioFatturaPARequest()
            inValue.username = username
            inValue.password = password
            inValue.idFirmatario = idFirmatario
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetSoggettiFirmatarioFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetSoggettiFirmatarioFatturaPA(inValue)
            Return retVal.GetSoggettiFirmatarioFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for PutSoggettiFirmatarioFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PutSoggettiFirmatarioFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.PutSoggettiFirmatarioFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.PutSoggettiFirmatarioFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.PutSoggettiFirmatarioFatturaPA
            Return MyBase.Channel.PutSoggettiFirmatarioFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Sends a ParametriSoggettoFirmatario object under username and password credentials and
        ''' returns the bare string result, which any error reported by the service also arrives in.
        ''' </summary>
        Public Function PutSoggettiFirmatarioFatturaPA(ByVal username As String, ByVal password() As Byte, ByVal soggetto As FatturaPaWS.DorvoRoDocHubWS.ParametriSoggettoFirmatario) As String
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.PutSoggettiFirmatarioFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.PutSoggettiFirmatarioFatturaPARequest()
            inValue.username = username
            inValue.password = password
            inValue.soggetto = soggetto
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.PutSoggettiFirmatarioFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).PutSoggettiFirmatarioFatturaPA(inValue)
            Return retVal.PutSoggettiFirmatarioFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for DeleteSoggettoFirmatarioFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteSoggettoFirmatarioFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.DeleteSoggettoFirmatarioFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.DeleteSoggettoFirmatarioFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.DeleteSoggettoFirmatarioFatturaPA
            Return MyBase.Channel.DeleteSoggettoFirmatarioFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Deletes by the idSoggettoFirmatario string, passed as is; the string result is returned
        ''' without interpretation.
        ''' </summary>
        Public Function DeleteSoggettoFirmatarioFatturaPA(ByVal username As String, ByVal password() As Byte, ByVal idSoggettoFirmatario As String) As String
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.DeleteSoggettoFirmatarioFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.DeleteSoggettoFirmatarioFatturaPARequest()
            inValue.username = username
            inValue.password = password
            inValue.idSoggettoFirmatario = idSoggettoFirmatario
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.DeleteSoggettoFirmatarioFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).DeleteSoggettoFirmatarioFatturaPA(inValue)
            Return retVal.DeleteSoggettoFirmatarioFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetParametriServizioSdCRequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetParametriServizioSdC(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetParametriServizioSdCRequest) As FatturaPaWS.DorvoRoDocHubWS.GetParametriServizioSdCResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetParametriServizioSdC
            Return MyBase.Channel.GetParametriServizioSdC(request)
        End Function
        
        ''' <summary>
        ''' Flat overload keyed by idCliente that unwraps a typed ParametriServizioConservazione
        ''' object from the response.
        ''' </summary>
        Public Function GetParametriServizioSdC(ByVal username As String, ByVal password() As Byte, ByVal idCliente As String) As FatturaPaWS.DorvoRoDocHubWS.ParametriServizioConservazione
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetParametriServizioSdCRequest = New FatturaPaWS.DorvoRoDocHubWS.GetParametriServizioSdCRequest()
            inValue.username = username
            inValue.password = password
            inValue.idCliente = idCliente
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetParametriServizioSdCResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetParametriServizioSdC(inValue)
            Return retVal.GetParametriServizioSdCResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetTipologieFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTipologieFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetTipologieFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.GetTipologieFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetTipologieFatturaPA
            Return MyBase.Channel.GetTipologieFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Same argument shape as GetParametriServizioSdC, username, password and idCliente, but
        ''' the result is an untyped DataSet whose layout comes from the service.
        ''' </summary>
        Public Function GetTipologieFatturaPA(ByVal username As String, ByVal password() As Byte, ByVal idCliente As String) As System.Data.DataSet
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetTipologieFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.GetTipologieFatturaPARequest()
            inValue.username = username
            inValue.password = password
            inValue.idCliente = idCliente
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetTipologieFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetTipologieFatturaPA(inValue)
            Return retVal.GetTipologieFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetCodiciUfficioAccreditatiRequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCodiciUfficioAccreditati(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetCodiciUfficioAccreditatiRequest) As FatturaPaWS.DorvoRoDocHubWS.GetCodiciUfficioAccreditatiResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetCodiciUfficioAccreditati
            Return MyBase.Channel.GetCodiciUfficioAccreditati(request)
        End Function
        
        ''' <summary>
        ''' The only flat overload here that sends credentials alone, with no key or filter, and
        ''' unwraps a typed CodiciUfficioResponse.
        ''' </summary>
        Public Function GetCodiciUfficioAccreditati(ByVal username As String, ByVal password() As Byte) As FatturaPaWS.DorvoRoDocHubWS.CodiciUfficioResponse
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetCodiciUfficioAccreditatiRequest = New FatturaPaWS.DorvoRoDocHubWS.GetCodiciUfficioAccreditatiRequest()
            inValue.username = username
            inValue.password = password
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetCodiciUfficioAccreditatiResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetCodiciUfficioAccreditati(inValue)
            Return retVal.GetCodiciUfficioAccreditatiResult
        End Function
        
        ''' <summary>
        ''' Reads storage-replica folder data under AuthUser credentials with an
        ''' AwsS3StorageReplicaFilter; this client never touches S3 itself, it only relays the SOAP
        ''' call.
        ''' </summary>
        Public Function GetFolderS3StorageReplica(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.AwsS3StorageReplicaFilter) As FatturaPaWS.DorvoRoDocHubWS.FolderS3StorageReplicaResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetFolderS3StorageReplica
            Return MyBase.Channel.GetFolderS3StorageReplica(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' Takes only AuthUser credentials and returns RecipientCodeChecklistsResponse as received.
        ''' </summary>
        Public Function GetRecipientCodeChecklists(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser) As FatturaPaWS.DorvoRoDocHubWS.RecipientCodeChecklistsResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetRecipientCodeChecklists
            Return MyBase.Channel.GetRecipientCodeChecklists(paramAuth)
        End Function
        
        ''' <summary>
        ''' The customerID Integer is sent as a plain value; zero and negative numbers are not
        ''' rejected locally.
        ''' </summary>
        Public Function GetElectronicInvoicesWithoutCoworker(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal customerID As Integer) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoicesWithoutCoworker
            Return MyBase.Channel.GetElectronicInvoicesWithoutCoworker(paramAuth, customerID)
        End Function
        
        ''' <summary>
        ''' Relays a SetCoworkerIdForInvoiceParam under AuthUser credentials. It pairs by name with
        ''' GetElectronicInvoicesWithoutCoworker, but the client enforces no ordering between them.
        ''' </summary>
        Public Function SetCoworkerIdForInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal param As FatturaPaWS.DorvoRoDocHubWS.SetCoworkerIdForInvoiceParam) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetCoworkerIdForInvoice
            Return MyBase.Channel.SetCoworkerIdForInvoice(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Sends a SetInvoiceTotalRequest. The amount travels in whatever numeric type the request
        ''' declares, so this client does no rounding or currency handling.
        ''' </summary>
        Public Function SetElectronicInvoiceTotal(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal request As FatturaPaWS.DorvoRoDocHubWS.SetInvoiceTotalRequest) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetElectronicInvoiceTotal
            Return MyBase.Channel.SetElectronicInvoiceTotal(paramAuth, request)
        End Function
        
        ''' <summary>
        ''' Returns a bare ElectronicInvoiceState array with no status wrapper, so an empty or
        ''' Nothing array is the only signal of no data.
        ''' </summary>
        Public Function GetStatesActiveElectronicInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceState() Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetStatesActiveElectronicInvoice
            Return MyBase.Channel.GetStatesActiveElectronicInvoice(paramAuth)
        End Function
        
        ''' <summary>
        ''' Passive-invoice counterpart of GetStatesActiveElectronicInvoice, returning the same
        ''' ElectronicInvoiceState element type.
        ''' </summary>
        Public Function GetStatesPassiveElectronicInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceState() Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetStatesPassiveElectronicInvoice
            Return MyBase.Channel.GetStatesPassiveElectronicInvoice(paramAuth)
        End Function
        
        ''' <summary>
        ''' Draft counterpart of the state lists, also returning a raw ElectronicInvoiceState array.
        ''' </summary>
        Public Function GetStatesDraftElectronicInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceState() Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetStatesDraftElectronicInvoice
            Return MyBase.Channel.GetStatesDraftElectronicInvoice(paramAuth)
        End Function
        
        ''' <summary>
        ''' Sets a draft's state using a plain String, not an ElectronicInvoiceState value, so any
        ''' mismatch with the values GetStatesDraftElectronicInvoice returns is only caught by the
        ''' service.
        ''' </summary>
        Public Function SetStateDraftElectronicInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal transactionId As String, ByVal state As String) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetStateDraftElectronicInvoice
            Return MyBase.Channel.SetStateDraftElectronicInvoice(paramAuth, transactionId, state)
        End Function
        
        ''' <summary>
        ''' Returns counters matching ElectronicInvoiceCountersFilter; aggregation is done by the
        ''' service.
        ''' </summary>
        Public Function GetElectronicInvoiceCounters(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceCountersFilter) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceCountersResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoiceCounters
            Return MyBase.Channel.GetElectronicInvoiceCounters(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' Anomaly counters under AuthUser credentials, unlike the neighbouring counter calls that
        ''' use Auth.
        ''' </summary>
        Public Function GetElectronicInvoiceCounterAnomalies(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceCounterAnomaliesFilter) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceCounterAnomaliesResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoiceCounterAnomalies
            Return MyBase.Channel.GetElectronicInvoiceCounterAnomalies(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' State-based counters by ElectronicInvoiceStateCountersFilter under Auth credentials.
        ''' </summary>
        Public Function GetElectronicInvoiceStateCounters(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceStateCountersFilter) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceStateCountersResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoiceStateCounters
            Return MyBase.Channel.GetElectronicInvoiceStateCounters(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' Sends ElectronicInvoiceUpdateParams to change an active invoice's state; the outcome
        ''' comes back as a StandardResponse that is not inspected here.
        ''' </summary>
        Public Function SetStateActiveElectronicInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal request As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceUpdateParams) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetStateActiveElectronicInvoice
            Return MyBase.Channel.SetStateActiveElectronicInvoice(paramAuth, request)
        End Function
        
        ''' <summary>
        ''' Returns an ElectronicInvoiceStateDataProcessing array; the element type differs from the
        ''' ElectronicInvoiceState arrays above.
        ''' </summary>
        Public Function GetStatesDataProcessingActiveElectronicInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceStateDataProcessing() Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetStatesDataProcessingActiveElectronicInvoice
            Return MyBase.Channel.GetStatesDataProcessingActiveElectronicInvoice(paramAuth)
        End Function
        
        ''' <summary>
        ''' Writes data-processing states. The request type is spelled
        ''' ElectronicInvoiceStatesDateProcessingParams, and that spelling has to be kept as it
        ''' stands to match the contract.
        ''' </summary>
        Public Function SetStatesDataProcessingActiveElectronicInvoice(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal request As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceStatesDateProcessingParams) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetStatesDataProcessingActiveElectronicInvoice
            Return MyBase.Channel.SetStatesDataProcessingActiveElectronicInvoice(paramAuth, request)
        End Function
        
        ''' <summary>
        ''' The Auth parameter is named customer here rather than paramAuth; it is the same type and
        ''' is forwarded the same way.
        ''' </summary>
        Public Function SaveTosForService(ByVal customer As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal request As FatturaPaWS.DorvoRoDocHubWS.SaveTosForServiceRequest) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SaveTosForService
            Return MyBase.Channel.SaveTosForService(customer, request)
        End Function
        
        ''' <summary>
        ''' Takes only the Auth object and returns GetCreditRankServiceInfoResponse as received.
        ''' </summary>
        Public Function GetCreditRankServiceInfo(ByVal customer As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.GetCreditRankServiceInfoResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetCreditRankServiceInfo
            Return MyBase.Channel.GetCreditRankServiceInfo(customer)
        End Function
        
        ''' <summary>
        ''' Same shape as GetCreditRankServiceInfo but returns report info in
        ''' GetCreditRankReportInfoResponse.
        ''' </summary>
        Public Function GetCreditRankReportInfo(ByVal customer As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.GetCreditRankReportInfoResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetCreditRankReportInfo
            Return MyBase.Channel.GetCreditRankReportInfo(customer)
        End Function
        
        ''' <summary>
        ''' Sends a GetCreditRankReportDownloadRequest; any report bytes arrive inside the response
        ''' in one message, so size limits on the binding apply.
        ''' </summary>
        Public Function GetCreditRankReportDownload(ByVal customer As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal param As FatturaPaWS.DorvoRoDocHubWS.GetCreditRankReportDownloadRequest) As FatturaPaWS.DorvoRoDocHubWS.GetCreditRankReportDownloadResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetCreditRankReportDownload
            Return MyBase.Channel.GetCreditRankReportDownload(customer, param)
        End Function
        
        ''' <summary>
        ''' Relays a purchase request and returns SetCreditRankReportPurchaseResponse. A retry after
        ''' a timeout sends a new request, and this client cannot tell whether the first one already
        ''' reached the service.
        ''' </summary>
        Public Function SetCreditRankReportPurchase(ByVal customer As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal param As FatturaPaWS.DorvoRoDocHubWS.SetCreditRankReportPurchaseRequest) As FatturaPaWS.DorvoRoDocHubWS.SetCreditRankReportPurchaseResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetCreditRankReportPurchase
            Return MyBase.Channel.SetCreditRankReportPurchase(customer, param)
        End Function
        
        ''' <summary>
        ''' Sends a SendEmailInformationRequest under Auth and returns a StandardResponse.
        ''' </summary>
        Public Function SendEmailInformation(ByVal customer As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal sendEmailInformationRequest As FatturaPaWS.DorvoRoDocHubWS.SendEmailInformationRequest) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SendEmailInformation
            Return MyBase.Channel.SendEmailInformation(customer, sendEmailInformationRequest)
        End Function
        
        ''' <summary>
        ''' First of the import operations. This client enforces no order among the import calls, so
        ''' any sequence the service requires is up to the caller.
        ''' </summary>
        Public Function SetImportElectronicInvoiceUpload(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramRequest As FatturaPaWS.DorvoRoDocHubWS.SetImportElectronicInvoiceUploadRequest) As FatturaPaWS.DorvoRoDocHubWS.SetImportElectronicInvoiceUploadResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetImportElectronicInvoiceUpload
            Return MyBase.Channel.SetImportElectronicInvoiceUpload(paramAuth, paramRequest)
        End Function
        
        ''' <summary>
        ''' Reads import limits with only Auth; a caller can check them before uploading, but
        ''' nothing here makes it do so.
        ''' </summary>
        Public Function GetImportElectronicInvoiceLimits(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.GetImportElectronicInvoiceLimitsResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetImportElectronicInvoiceLimits
            Return MyBase.Channel.GetImportElectronicInvoiceLimits(paramAuth)
        End Function
        
        ''' <summary>
        ''' Reads archive information for imports, passing
        ''' GetImportElectronicInvoiceArchivesInfoRequest through unchanged.
        ''' </summary>
        Public Function GetImportElectronicInvoiceArchivesInfo(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramRequest As FatturaPaWS.DorvoRoDocHubWS.GetImportElectronicInvoiceArchivesInfoRequest) As FatturaPaWS.DorvoRoDocHubWS.GetImportElectronicInvoiceArchivesInfoResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetImportElectronicInvoiceArchivesInfo
            Return MyBase.Channel.GetImportElectronicInvoiceArchivesInfo(paramAuth, paramRequest)
        End Function
        
        ''' <summary>
        ''' Reads per-file import information; the request and response types are specific to this
        ''' call.
        ''' </summary>
        Public Function GetImportElectronicInvoiceFilesInfo(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramRequest As FatturaPaWS.DorvoRoDocHubWS.GetImportElectronicInvoiceFilesInfoRequest) As FatturaPaWS.DorvoRoDocHubWS.GetImportElectronicInvoiceFilesInfoResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetImportElectronicInvoiceFilesInfo
            Return MyBase.Channel.GetImportElectronicInvoiceFilesInfo(paramAuth, paramRequest)
        End Function
        
        ''' <summary>
        ''' Shares ImportElectronicInvoiceResponse with SetImportElectronicInvoiceFileInfo, so both
        ''' file-level import changes can be handled with the same result code.
        ''' </summary>
        Public Function SetImportElectronicInvoiceFileDelete(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramRequest As FatturaPaWS.DorvoRoDocHubWS.SetImportElectronicInvoiceFileDeleteRequest) As FatturaPaWS.DorvoRoDocHubWS.ImportElectronicInvoiceResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetImportElectronicInvoiceFileDelete
            Return MyBase.Channel.SetImportElectronicInvoiceFileDelete(paramAuth, paramRequest)
        End Function
        
        ''' <summary>
        ''' Updates import file information and returns the same response type as
        ''' SetImportElectronicInvoiceFileDelete.
        ''' </summary>
        Public Function SetImportElectronicInvoiceFileInfo(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramRequest As FatturaPaWS.DorvoRoDocHubWS.SetImportElectronicInvoiceFileInfoRequest) As FatturaPaWS.DorvoRoDocHubWS.ImportElectronicInvoiceResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetImportElectronicInvoiceFileInfo
            Return MyBase.Channel.SetImportElectronicInvoiceFileInfo(paramAuth, paramRequest)
        End Function
        
        ''' <summary>
        ''' Takes no payload beyond Auth, so whatever the service processes must already have been
        ''' sent by earlier import calls on the service side.
        ''' </summary>
        Public Function SetImportElectronicInvoiceStartProcess(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.SetImportElectronicInvoiceStartProcessResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetImportElectronicInvoiceStartProcess
            Return MyBase.Channel.SetImportElectronicInvoiceStartProcess(paramAuth)
        End Function
        
        ''' <summary>
        ''' Uses AuthUser with an ImportElectronicInvoiceCompleteParam, unlike the Auth-based import
        ''' calls before it.
        ''' </summary>
        Public Function ImportElectronicInvoiceComplete(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal paramRequest As FatturaPaWS.DorvoRoDocHubWS.ImportElectronicInvoiceCompleteParam) As FatturaPaWS.DorvoRoDocHubWS.ImportElectronicInvoiceCompleteResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.ImportElectronicInvoiceComplete
            Return MyBase.Channel.ImportElectronicInvoiceComplete(paramAuth, paramRequest)
        End Function
        
        ''' <summary>
        ''' Reads legal-storage status by ElectronicInvoiceLegalStorageStatusFilter;
        ''' SetElectronicInvoicesLegalStorageStatus writes status under AuthUser credentials.
        ''' </summary>
        Public Function GetElectronicInvoicesLegalStorageStatus(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal paramFilter As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceLegalStorageStatusFilter) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoiceLegalStorageStatusResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoicesLegalStorageStatus
            Return MyBase.Channel.GetElectronicInvoicesLegalStorageStatus(paramAuth, paramFilter)
        End Function
        
        ''' <summary>
        ''' Returns the same FileResponse type as the other file downloads, chosen by a
        ''' LegalStorageRdV argument.
        ''' </summary>
        Public Function GetElectronicInvoicesLegalStorageRdV(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal param As FatturaPaWS.DorvoRoDocHubWS.LegalStorageRdV) As FatturaPaWS.DorvoRoDocHubWS.FileResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoicesLegalStorageRdV
            Return MyBase.Channel.GetElectronicInvoicesLegalStorageRdV(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Same pattern as the RdV download but selected by LegalStoragePdD, returning a
        ''' FileResponse.
        ''' </summary>
        Public Function GetElectronicInvoicesLegalStoragePdD(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal param As FatturaPaWS.DorvoRoDocHubWS.LegalStoragePdD) As FatturaPaWS.DorvoRoDocHubWS.FileResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoicesLegalStoragePdD
            Return MyBase.Channel.GetElectronicInvoicesLegalStoragePdD(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Takes a ServiceDeactivationRequestParam and returns a list wrapped in
        ''' GenericStandardResponseOfListOfServizioConservazioneParams.
        ''' </summary>
        Public Function GetElectronicInvoiceLegalStorageParams(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal param As FatturaPaWS.DorvoRoDocHubWS.ServiceDeactivationRequestParam) As FatturaPaWS.DorvoRoDocHubWS.GenericStandardResponseOfListOfServizioConservazioneParams Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoiceLegalStorageParams
            Return MyBase.Channel.GetElectronicInvoiceLegalStorageParams(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Same parameter and response types as GetElectronicInvoiceLegalStorageParams; only the
        ''' operation name sent to the service differs.
        ''' </summary>
        Public Function GetLegalStorageSdcParam(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal param As FatturaPaWS.DorvoRoDocHubWS.ServiceDeactivationRequestParam) As FatturaPaWS.DorvoRoDocHubWS.GenericStandardResponseOfListOfServizioConservazioneParams Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetLegalStorageSdcParam
            Return MyBase.Channel.GetLegalStorageSdcParam(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Returns an Int64 inside a generic wrapper. It pairs by name with
        ''' ReleaseLegalStoragePdvLock, but this client does nothing to pair the calls, so releasing
        ''' after an obtain, including on error paths, is up to the caller.
        ''' </summary>
        Public Function ObtainLegalStoragePdvLock(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal param As FatturaPaWS.DorvoRoDocHubWS.ObtainLegalStoragePdvLockParam) As FatturaPaWS.DorvoRoDocHubWS.GenericStandardResponseOfInt64 Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.ObtainLegalStoragePdvLock
            Return MyBase.Channel.ObtainLegalStoragePdvLock(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Takes a ReleaseLegalStoragePdvLockParam; the client keeps no record of locks obtained,
        ''' so the caller must supply whatever the release needs.
        ''' </summary>
        Public Function ReleaseLegalStoragePdvLock(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal param As FatturaPaWS.DorvoRoDocHubWS.ReleaseLegalStoragePdvLockParam) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.ReleaseLegalStoragePdvLock
            Return MyBase.Channel.ReleaseLegalStoragePdvLock(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Submits a LegalStorageRequestPdd and returns a StandardResponse that is not inspected
        ''' here.
        ''' </summary>
        Public Function SetRequestLegalStoragePdd(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal request As FatturaPaWS.DorvoRoDocHubWS.LegalStorageRequestPdd) As FatturaPaWS.DorvoRoDocHubWS.StandardResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetRequestLegalStoragePdd
            Return MyBase.Channel.SetRequestLegalStoragePdd(paramAuth, request)
        End Function
        
        ''' <summary>
        ''' Reads request history filtered by LegalStorageRequestPddType and returns
        ''' LegalStorageRequestPddResponse.
        ''' </summary>
        Public Function GetRequestLegalStoragePddHistory(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth, ByVal request As FatturaPaWS.DorvoRoDocHubWS.LegalStorageRequestPddType) As FatturaPaWS.DorvoRoDocHubWS.LegalStorageRequestPddResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetRequestLegalStoragePddHistory
            Return MyBase.Channel.GetRequestLegalStoragePddHistory(paramAuth, request)
        End Function
        
        ''' <summary>
        ''' Takes only AuthUser credentials and returns a StandardInfoResponse rather than the
        ''' StandardResponse most Set calls use.
        ''' </summary>
        Public Function SetStatusRequestLegalStorage(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser) As FatturaPaWS.DorvoRoDocHubWS.StandardInfoResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetStatusRequestLegalStorage
            Return MyBase.Channel.SetStatusRequestLegalStorage(paramAuth)
        End Function
        
        ''' <summary>
        ''' Returns legal-storage counters as a list inside a generic wrapper; no filter is sent.
        ''' </summary>
        Public Function GetElectronicInvoiceLegalStorageCounters(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.GenericStandardResponseOfListOfLegalStorageCounters Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetElectronicInvoiceLegalStorageCounters
            Return MyBase.Channel.GetElectronicInvoiceLegalStorageCounters(paramAuth)
        End Function
        
        ''' <summary>
        ''' Returns deactivation status items in a generic list wrapper, using only Auth.
        ''' </summary>
        Public Function GetServiceDeactivationStatus(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.Auth) As FatturaPaWS.DorvoRoDocHubWS.GenericStandardResponseOfListOfGetServiceDeactivationStatusResponseItem Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetServiceDeactivationStatus
            Return MyBase.Channel.GetServiceDeactivationStatus(paramAuth)
        End Function
        
        ''' <summary>
        ''' Message-level form for GetNomeFileZipFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetNomeFileZipFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetNomeFileZipFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.GetNomeFileZipFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetNomeFileZipFatturaPA
            Return MyBase.Channel.GetNomeFileZipFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Flat overload that sends only codiceCliente and passwordServizi and returns the result
        ''' string as is.
        ''' </summary>
        Public Function GetNomeFileZipFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte) As String
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetNomeFileZipFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.GetNomeFileZipFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetNomeFileZipFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetNomeFileZipFatturaPA(inValue)
            Return retVal.GetNomeFileZipFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for UploadFileFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadFileFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.UploadFileFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.UploadFileFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.UploadFileFatturaPA
            Return MyBase.Channel.UploadFileFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Sends nomeFile, the whole buffer and a Long offset in one message. The client does no
        ''' chunking, so splitting a large file over several calls and computing each offset is the
        ''' caller's job.
        ''' </summary>
        Public Function UploadFileFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal nomeFile As String, ByVal buffer() As Byte, ByVal offset As Long) As String
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.UploadFileFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.UploadFileFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.nomeFile = nomeFile
            inValue.buffer = buffer
            inValue.offset = offset
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.UploadFileFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).UploadFileFatturaPA(inValue)
            Return retVal.UploadFileFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetIdUnivocoFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetIdUnivocoFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetIdUnivocoFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.GetIdUnivocoFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetIdUnivocoFatturaPA
            Return MyBase.Channel.GetIdUnivocoFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Adds codicePaese and identificativoTrasmittente to the credential pair. Both are strings
        ''' in a row, so their order is only checked by the service.
        ''' </summary>
        Public Function GetIdUnivocoFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codicePaese As String, ByVal identificativoTrasmittente As String) As String
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetIdUnivocoFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.GetIdUnivocoFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.codicePaese = codicePaese
            inValue.identificativoTrasmittente = identificativoTrasmittente
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetIdUnivocoFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetIdUnivocoFatturaPA(inValue)
            Return retVal.GetIdUnivocoFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for InvioSdiFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InvioSdiFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.InvioSdiFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.InvioSdiFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.InvioSdiFatturaPA
            Return MyBase.Channel.InvioSdiFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Carries five strings and two Booleans; rinominaFile and firmaTerzoIntermediario are
        ''' adjacent Booleans, so named arguments help avoid swapping them. The result is an untyped
        ''' Object().
        ''' </summary>
        Public Function InvioSdiFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal nomeFile As String, ByVal codicePaese As String, ByVal identificativoTrasmittente As String, ByVal rinominaFile As Boolean, ByVal firmaTerzoIntermediario As Boolean) As Object()
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.InvioSdiFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.InvioSdiFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.nomeFile = nomeFile
            inValue.codicePaese = codicePaese
            inValue.identificativoTrasmittente = identificativoTrasmittente
            inValue.rinominaFile = rinominaFile
            inValue.firmaTerzoIntermediario = firmaTerzoIntermediario
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.InvioSdiFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).InvioSdiFatturaPA(inValue)
            Return retVal.InvioSdiFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for InvioSdiParamFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InvioSdiParamFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.InvioSdiParamFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.InvioSdiParamFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.InvioSdiParamFatturaPA
            Return MyBase.Channel.InvioSdiParamFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Parameter-object alternative to InvioSdiFatturaPA. ParametriInvio is placed into the
        ''' request as is, and a typed ResultInvio comes back instead of an Object().
        ''' </summary>
        Public Function InvioSdiParamFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal param As FatturaPaWS.DorvoRoDocHubWS.ParametriInvio) As FatturaPaWS.DorvoRoDocHubWS.ResultInvio
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.InvioSdiParamFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.InvioSdiParamFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.param = param
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.InvioSdiParamFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).InvioSdiParamFatturaPA(inValue)
            Return retVal.InvioSdiParamFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for EsitoInvioSdiFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EsitoInvioSdiFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.EsitoInvioSdiFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.EsitoInvioSdiFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.EsitoInvioSdiFatturaPA
            Return MyBase.Channel.EsitoInvioSdiFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Looks up by identificativoSdi and nomeFileFatturaPA, both strings; empty or Nothing
        ''' values are sent unchanged and handled only by the service.
        ''' </summary>
        Public Function EsitoInvioSdiFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal identificativoSdi As String, ByVal nomeFileFatturaPA As String) As Object()
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.EsitoInvioSdiFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.EsitoInvioSdiFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.identificativoSdi = identificativoSdi
            inValue.nomeFileFatturaPA = nomeFileFatturaPA
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.EsitoInvioSdiFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).EsitoInvioSdiFatturaPA(inValue)
            Return retVal.EsitoInvioSdiFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for SetProcessoPdVAttivoRequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetProcessoPdVAttivo(ByVal request As FatturaPaWS.DorvoRoDocHubWS.SetProcessoPdVAttivoRequest) As FatturaPaWS.DorvoRoDocHubWS.SetProcessoPdVAttivoResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetProcessoPdVAttivo
            Return MyBase.Channel.SetProcessoPdVAttivo(request)
        End Function
        
        ''' <summary>
        ''' Five consecutive String parameters, idProcesso, idCliente, numeroFile, numeroPdV and
        ''' messaggio, are copied into same-named request members, so a positional swap compiles
        ''' silently; numeroFile and numeroPdV are strings here even though they look numeric.
        ''' </summary>
        Public Function SetProcessoPdVAttivo(ByVal username As String, ByVal password() As Byte, ByVal tipologia As FatturaPaWS.DorvoRoDocHubWS.TipologiaEnum, ByVal idProcesso As String, ByVal idCliente As String, ByVal numeroFile As String, ByVal numeroPdV As String, ByVal messaggio As String, ByVal isFinished As Boolean) As String
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.SetProcessoPdVAttivoRequest = New FatturaPaWS.DorvoRoDocHubWS.SetProcessoPdVAttivoRequest()
            inValue.username = username
            inValue.password = password
            inValue.tipologia = tipologia
            inValue.idProcesso = idProcesso
            inValue.idCliente = idCliente
            inValue.numeroFile = numeroFile
            inValue.numeroPdV = numeroPdV
            inValue.messaggio = messaggio
            inValue.isFinished = isFinished
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.SetProcessoPdVAttivoResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).SetProcessoPdVAttivo(inValue)
            Return retVal.SetProcessoPdVAttivoResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetProcessoPdVAttivoRequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetProcessoPdVAttivo(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetProcessoPdVAttivoRequest) As FatturaPaWS.DorvoRoDocHubWS.GetProcessoPdVAttivoResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetProcessoPdVAttivo
            Return MyBase.Channel.GetProcessoPdVAttivo(request)
        End Function
        
        ''' <summary>
        ''' customerId is a Nullable(Of Integer) assigned unchanged, so Nothing reaches the request
        ''' as Nothing with no local default. The result is a Long array.
        ''' </summary>
        Public Function GetProcessoPdVAttivo(ByVal username As String, ByVal password() As Byte, ByVal tipologia As FatturaPaWS.DorvoRoDocHubWS.TipologiaEnum, ByVal customerId As System.Nullable(Of Integer)) As Long()
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetProcessoPdVAttivoRequest = New FatturaPaWS.DorvoRoDocHubWS.GetProcessoPdVAttivoRequest()
            inValue.username = username
            inValue.password = password
            inValue.tipologia = tipologia
            inValue.customerId = customerId
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetProcessoPdVAttivoResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetProcessoPdVAttivo(inValue)
            Return retVal.GetProcessoPdVAttivoResult
        End Function
        
        ''' <summary>
        ''' Message-level form for SetPacchettoDiVersamentoFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetPacchettoDiVersamentoFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.SetPacchettoDiVersamentoFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.SetPacchettoDiVersamentoFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetPacchettoDiVersamentoFatturaPA
            Return MyBase.Channel.SetPacchettoDiVersamentoFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Eleven parameters copied one to one into the request. Same-typed neighbours,
        ''' intervalloRdV and intervalloPdA, numPacchettiRdV and numPacchettiPdA, and the nullable
        ''' numMaxFiles and numGiorni, are easy to swap, and Nothing in the nullables is sent as is.
        ''' </summary>
        Public Function SetPacchettoDiVersamentoFatturaPA(ByVal username As String, ByVal password() As Byte, ByVal isFattura As Boolean, ByVal intervalloRdV As String, ByVal intervalloPdA As String, ByVal numPacchettiRdV As Integer, ByVal numPacchettiPdA As Integer, ByVal sendEmail As Boolean, ByVal idCliente As String, ByVal numMaxFiles As System.Nullable(Of Integer), ByVal numGiorni As System.Nullable(Of Integer)) As Object()
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.SetPacchettoDiVersamentoFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.SetPacchettoDiVersamentoFatturaPARequest()
            inValue.username = username
            inValue.password = password
            inValue.isFattura = isFattura
            inValue.intervalloRdV = intervalloRdV
            inValue.intervalloPdA = intervalloPdA
            inValue.numPacchettiRdV = numPacchettiRdV
            inValue.numPacchettiPdA = numPacchettiPdA
            inValue.sendEmail = sendEmail
            inValue.idCliente = idCliente
            inValue.numMaxFiles = numMaxFiles
            inValue.numGiorni = numGiorni
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.SetPacchettoDiVersamentoFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).SetPacchettoDiVersamentoFatturaPA(inValue)
            Return retVal.SetPacchettoDiVersamentoFatturaPAResult
        End Function
        
        ''' <summary>
        ''' AuthUser-authenticated call taking a LegalStoragePdV and returning
        ''' ElectronicInvoicesLegalStoragePdVResponse.
        ''' </summary>
        Public Function SetLegalStoragePdV(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal param As FatturaPaWS.DorvoRoDocHubWS.LegalStoragePdV) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoicesLegalStoragePdVResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetLegalStoragePdV
            Return MyBase.Channel.SetLegalStoragePdV(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Message-level form for SetStatoProcessoConservazioneRequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetStatoProcessoConservazione(ByVal request As FatturaPaWS.DorvoRoDocHubWS.SetStatoProcessoConservazioneRequest) As FatturaPaWS.DorvoRoDocHubWS.SetStatoProcessoConservazioneResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetStatoProcessoConservazione
            Return MyBase.Channel.SetStatoProcessoConservazione(request)
        End Function
        
        ''' <summary>
        ''' Sends username, password and idCliente and returns the bare result string.
        ''' </summary>
        Public Function SetStatoProcessoConservazione(ByVal username As String, ByVal password() As Byte, ByVal idCliente As String) As String
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.SetStatoProcessoConservazioneRequest = New FatturaPaWS.DorvoRoDocHubWS.SetStatoProcessoConservazioneRequest()
            inValue.username = username
            inValue.password = password
            inValue.idCliente = idCliente
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.SetStatoProcessoConservazioneResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).SetStatoProcessoConservazione(inValue)
            Return retVal.SetStatoProcessoConservazioneResult
        End Function
        
        ''' <summary>
        ''' Writes legal-storage status under AuthUser credentials; the matching read,
        ''' GetElectronicInvoicesLegalStorageStatus, uses Auth and a filter.
        ''' </summary>
        Public Function SetElectronicInvoicesLegalStorageStatus(ByVal paramAuth As FatturaPaWS.DorvoRoDocHubWS.AuthUser, ByVal param As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoicesLegalStorageStatus) As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoicesLegalStorageStatusResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.SetElectronicInvoicesLegalStorageStatus
            Return MyBase.Channel.SetElectronicInvoicesLegalStorageStatus(paramAuth, param)
        End Function
        
        ''' <summary>
        ''' Message-level form for ImportaFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportaFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.ImportaFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.ImportaFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.ImportaFatturaPA
            Return MyBase.Channel.ImportaFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Names a zip file and a summary file by string; the client sends only the names, so any
        ''' file content must already be on the service side before this call.
        ''' </summary>
        Public Function ImportaFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal nomeFileZip As String, ByVal nomeFileRiepilogo As String) As Object()
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.ImportaFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.ImportaFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.nomeFileZip = nomeFileZip
            inValue.nomeFileRiepilogo = nomeFileRiepilogo
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.ImportaFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).ImportaFatturaPA(inValue)
            Return retVal.ImportaFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for ImportaParamFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportaParamFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.ImportaParamFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.ImportaParamFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.ImportaParamFatturaPA
            Return MyBase.Channel.ImportaParamFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Parameter-object alternative to ImportaFatturaPA; ParametriImporta goes in unchanged and
        ''' a typed ResultImporta comes back.
        ''' </summary>
        Public Function ImportaParamFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal param As FatturaPaWS.DorvoRoDocHubWS.ParametriImporta) As FatturaPaWS.DorvoRoDocHubWS.ResultImporta
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.ImportaParamFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.ImportaParamFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.param = param
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.ImportaParamFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).ImportaParamFatturaPA(inValue)
            Return retVal.ImportaParamFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetTransazioniSdiFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTransazioniSdiFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetTransazioniSdiFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.GetTransazioniSdiFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetTransazioniSdiFatturaPA
            Return MyBase.Channel.GetTransazioniSdiFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Data_Da and Data_A are nullable dates assigned as is. Passing Nothing leaves that bound
        ''' unset in the request, and no range is defaulted or checked locally, so a start after the
        ''' end is only handled by the service.
        ''' </summary>
        Public Function GetTransazioniSdiFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal identificativoSdi As String, ByVal nomeFileZip As String, ByVal nomeFileFatturaPA As String, ByVal Data_Da As System.Nullable(Of Date), ByVal Data_A As System.Nullable(Of Date)) As System.Data.DataSet
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetTransazioniSdiFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.GetTransazioniSdiFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.identificativoSdi = identificativoSdi
            inValue.nomeFileZip = nomeFileZip
            inValue.nomeFileFatturaPA = nomeFileFatturaPA
            inValue.Data_Da = Data_Da
            inValue.Data_A = Data_A
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetTransazioniSdiFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetTransazioniSdiFatturaPA(inValue)
            Return retVal.GetTransazioniSdiFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetEsitiSdiFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEsitiSdiFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetEsitiSdiFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.GetEsitiSdiFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetEsitiSdiFatturaPA
            Return MyBase.Channel.GetEsitiSdiFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Three lookup strings, idTransazione, identificativoSdi and nomeFileFatturaPA, in a row;
        ''' the result is a service-defined DataSet.
        ''' </summary>
        Public Function GetEsitiSdiFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal idTransazione As String, ByVal identificativoSdi As String, ByVal nomeFileFatturaPA As String) As System.Data.DataSet
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetEsitiSdiFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.GetEsitiSdiFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.idTransazione = idTransazione
            inValue.identificativoSdi = identificativoSdi
            inValue.nomeFileFatturaPA = nomeFileFatturaPA
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetEsitiSdiFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetEsitiSdiFatturaPA(inValue)
            Return retVal.GetEsitiSdiFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetLogFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLogFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetLogFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.GetLogFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetLogFatturaPA
            Return MyBase.Channel.GetLogFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Eight arguments including two nullable date bounds. Unused filters can be passed as
        ''' Nothing, and they are copied into the request unchanged.
        ''' </summary>
        Public Function GetLogFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal identificativoSdi As String, ByVal nomeFileZip As String, ByVal nomeServizio As String, ByVal messaggio As String, ByVal Data_Da As System.Nullable(Of Date), ByVal Data_A As System.Nullable(Of Date)) As System.Data.DataSet
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetLogFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.GetLogFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.identificativoSdi = identificativoSdi
            inValue.nomeFileZip = nomeFileZip
            inValue.nomeServizio = nomeServizio
            inValue.messaggio = messaggio
            inValue.Data_Da = Data_Da
            inValue.Data_A = Data_A
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetLogFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetLogFatturaPA(inValue)
            Return retVal.GetLogFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetFileFatturaPAbyIdSdiRequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFileFatturaPAbyIdSdi(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetFileFatturaPAbyIdSdiRequest) As FatturaPaWS.DorvoRoDocHubWS.GetFileFatturaPAbyIdSdiResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetFileFatturaPAbyIdSdi
            Return MyBase.Channel.GetFileFatturaPAbyIdSdi(request)
        End Function
        
        ''' <summary>
        ''' Looks up by a numeric idSdi (Long), while GetFileFatturaPA looks up by an idTransazione
        ''' string; estrazioneP7M is passed as given in both.
        ''' </summary>
        Public Function GetFileFatturaPAbyIdSdi(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal idSdi As Long, ByVal estrazioneP7M As Boolean) As Object()
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetFileFatturaPAbyIdSdiRequest = New FatturaPaWS.DorvoRoDocHubWS.GetFileFatturaPAbyIdSdiRequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.idSdi = idSdi
            inValue.estrazioneP7M = estrazioneP7M
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetFileFatturaPAbyIdSdiResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetFileFatturaPAbyIdSdi(inValue)
            Return retVal.GetFileFatturaPAbyIdSdiResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetFileFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFileFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetFileFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.GetFileFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetFileFatturaPA
            Return MyBase.Channel.GetFileFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' String-keyed counterpart of GetFileFatturaPAbyIdSdi with the same estrazioneP7M flag;
        ''' the result is an untyped Object().
        ''' </summary>
        Public Function GetFileFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal idTransazione As String, ByVal estrazioneP7M As Boolean) As Object()
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetFileFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.GetFileFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.idTransazione = idTransazione
            inValue.estrazioneP7M = estrazioneP7M
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetFileFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetFileFatturaPA(inValue)
            Return retVal.GetFileFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetFileEsitoFatturaPARequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFileEsitoFatturaPA(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetFileEsitoFatturaPARequest) As FatturaPaWS.DorvoRoDocHubWS.GetFileEsitoFatturaPAResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetFileEsitoFatturaPA
            Return MyBase.Channel.GetFileEsitoFatturaPA(request)
        End Function
        
        ''' <summary>
        ''' Fetches by an idEsito string and returns an untyped Object() whose contents are defined
        ''' by the service.
        ''' </summary>
        Public Function GetFileEsitoFatturaPA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal idEsito As String) As Object()
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetFileEsitoFatturaPARequest = New FatturaPaWS.DorvoRoDocHubWS.GetFileEsitoFatturaPARequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.idEsito = idEsito
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetFileEsitoFatturaPAResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetFileEsitoFatturaPA(inValue)
            Return retVal.GetFileEsitoFatturaPAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetStatoProcessoConservazioneRequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStatoProcessoConservazione(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetStatoProcessoConservazioneRequest) As FatturaPaWS.DorvoRoDocHubWS.GetStatoProcessoConservazioneResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetStatoProcessoConservazione
            Return MyBase.Channel.GetStatoProcessoConservazione(request)
        End Function
        
        ''' <summary>
        ''' Uses the codiceCliente and passwordServizi credentials, unlike
        ''' SetStatoProcessoConservazione, which takes username and password, and returns a DataSet.
        ''' </summary>
        Public Function GetStatoProcessoConservazione(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal identificativoSdi As String) As System.Data.DataSet
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetStatoProcessoConservazioneRequest = New FatturaPaWS.DorvoRoDocHubWS.GetStatoProcessoConservazioneRequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.identificativoSdi = identificativoSdi
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetStatoProcessoConservazioneResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetStatoProcessoConservazione(inValue)
            Return retVal.GetStatoProcessoConservazioneResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetRapportoVersamentoRequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRapportoVersamento(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetRapportoVersamentoRequest) As FatturaPaWS.DorvoRoDocHubWS.GetRapportoVersamentoResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetRapportoVersamento
            Return MyBase.Channel.GetRapportoVersamento(request)
        End Function
        
        ''' <summary>
        ''' Sends a whole array of listaIdRdV strings in one call and returns the raw bytes; an
        ''' empty or Nothing array is forwarded unchanged.
        ''' </summary>
        Public Function GetRapportoVersamento(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal listaIdRdV() As String) As Byte()
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetRapportoVersamentoRequest = New FatturaPaWS.DorvoRoDocHubWS.GetRapportoVersamentoRequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.listaIdRdV = listaIdRdV
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetRapportoVersamentoResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetRapportoVersamento(inValue)
            Return retVal.GetRapportoVersamentoResult
        End Function
        
        ''' <summary>
        ''' Message-level form for GetPacchettoDistribuzioneRequest, hidden as Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPacchettoDistribuzione(ByVal request As FatturaPaWS.DorvoRoDocHubWS.GetPacchettoDistribuzioneRequest) As FatturaPaWS.DorvoRoDocHubWS.GetPacchettoDistribuzioneResponse Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetPacchettoDistribuzione
            Return MyBase.Channel.GetPacchettoDistribuzione(request)
        End Function
        
        ''' <summary>
        ''' Ten parameters, including two String arrays (listaIdFattura and listaIdEsito) and six
        ''' adjacent strings for name and tax identifiers; all are copied positionally into
        ''' same-named members, so a swap compiles silently. The result is raw bytes.
        ''' </summary>
        Public Function GetPacchettoDistribuzione(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal listaIdFattura() As String, ByVal listaIdEsito() As String, ByVal nomeUtente As String, ByVal cognomeUtente As String, ByVal codiceFiscalePaese As String, ByVal codiceFiscale As String, ByVal partitaIvaPaese As String, ByVal partitaIva As String) As Byte()
            Dim inValue As FatturaPaWS.DorvoRoDocHubWS.GetPacchettoDistribuzioneRequest = New FatturaPaWS.DorvoRoDocHubWS.GetPacchettoDistribuzioneRequest()
            inValue.codiceCliente = codiceCliente
            inValue.passwordServizi = passwordServizi
            inValue.listaIdFattura = listaIdFattura
            inValue.listaIdEsito = listaIdEsito
            inValue.nomeUtente = nomeUtente
            inValue.cognomeUtente = cognomeUtente
            inValue.codiceFiscalePaese = codiceFiscalePaese
            inValue.codiceFiscale = codiceFiscale
            inValue.partitaIvaPaese = partitaIvaPaese
            inValue.partitaIva = partitaIva
            Dim retVal As FatturaPaWS.DorvoRoDocHubWS.GetPacchettoDistribuzioneResponse = CType(Me,FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap).GetPacchettoDistribuzione(inValue)
            Return retVal.GetPacchettoDistribuzioneResult
        End Function
        
        ''' <summary>
        ''' Takes no arguments or credentials and returns the hub's string reply; like ContattoHub,
        ''' it can be used to open the channel and confirm the endpoint answers.
        ''' </summary>
        Public Function GetVersionHub() As String Implements FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.GetVersionHub
            Return MyBase.Channel.GetVersionHub
        End Function
    End Class
End Namespace
