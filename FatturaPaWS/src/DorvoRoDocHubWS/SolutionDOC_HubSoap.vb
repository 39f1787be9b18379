' Declares the client-side SOAP contract for a remote document service, with one method per remote
' operation. A WCF proxy or channel built on this interface turns each method call into one
' blocking request-reply exchange: the arguments become child elements of a request wrapper named
' after the method, and the return value is read back from the reply wrapper. Most methods take an
' Auth or AuthUser value as their first argument, so identity travels inside every message and the
' client keeps no state between calls. Every operation uses XmlSerializer and repeats the same
' list of known types, so values declared as base types or Object can still be written to and read
' from the wire.
Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
    
    ''' <summary>
    ''' Binds the interface to client endpoint configuration: an endpoint whose contract attribute
    ''' equals the ConfigurationName string is the one a proxy for this interface picks up. Renaming
    ''' the interface therefore leaves configuration working as long as that string stays, while
    ''' editing the string breaks the lookup. No operation sets IsInitiating or IsTerminating and no
    ''' callback contract is declared, so the contract itself imposes no order between calls and
    ''' each operation is a plain request-reply exchange.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="DorvoRoDocHubWS.SolutionDOC_HubSoap")>  _
    Public Interface SolutionDOC_HubSoap
        
        ''' <summary>
        ''' Every operation below follows the same pattern. The Action string is what the service
        ''' dispatches on, so it must match the service exactly. ReplyAction "*" makes the client
        ''' accept a reply carrying any action. XmlSerializerFormat with SupportFaults means both
        ''' message bodies and SOAP faults are read by XmlSerializer, so the XML attributes on the
        ''' data types decide the wire shape. This operation sends only the Auth value, and its
        ''' Boolean result has to be read out of GenericStandardResponseOfBoolean rather than being
        ''' returned bare.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAuthorizationAccountingNotes", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetAuthorizationAccountingNotes(ByVal paramAuth As Auth) As GenericStandardResponseOfBoolean
        
        ''' <summary>
        ''' Reads the configuration for one invoiceType value, while SetConfigurationAccountingNotes
        ''' writes it with a ConfigurationAccountingNotesRequest. A read-modify-write therefore
        ''' takes two separate calls, and nothing in the contract locks between them. The request
        ''' elements are named paramAuth and invoiceType after the parameters, so renaming a
        ''' parameter changes the XML the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetConfigurationAccountingNotes", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetConfigurationAccountingNotes(ByVal paramAuth As Auth, ByVal invoiceType As TipoFattura) As ConfigurationAccountingNotesResponse
        
        ''' <summary>
        ''' Returns StandardResponse, the common reply type for most write operations in this
        ''' contract, so any outcome detail has to be read from that object. A SOAP fault raised by
        ''' the service instead surfaces as a FaultException thrown from the call, because faults
        ''' are enabled for XmlSerializer here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetConfigurationAccountingNotes", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetConfigurationAccountingNotes(ByVal paramAuth As Auth, ByVal param As ConfigurationAccountingNotesRequest) As StandardResponse
        
        ''' <summary>
        ''' Has the same write shape as SetConfigurationAccountingNotes but carries an
        ''' ActiveInvoiceAccountingNotesRequest. The two operations differ in payload type and
        ''' Action, so a body built for one does not fit the other even though both return
        ''' StandardResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetActiveInvoiceAccountingNotes", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetActiveInvoiceAccountingNotes(ByVal paramAuth As Auth, ByVal param As ActiveInvoiceAccountingNotesRequest) As StandardResponse
        
        ''' <summary>
        ''' Sends an AttachmentRequest and gets back the generic StandardResponse rather than an
        ''' attachment-specific type. Among the attachment operations, GetListAttachments is the one
        ''' whose reply type is built around attachments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetAttachment", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetAttachment(ByVal paramAuth As Auth, ByVal request As AttachmentRequest) As StandardResponse
        
        ''' <summary>
        ''' Takes AttachmentDescriptionRequest, a separate type from the AttachmentRequest used by
        ''' SetAttachment. The two operations are therefore not interchangeable on the wire, and a
        ''' change to one request type does not alter the other's message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateAttachmentDescription", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function UpdateAttachmentDescription(ByVal paramAuth As Auth, ByVal request As AttachmentDescriptionRequest) As StandardResponse
        
        ''' <summary>
        ''' The attachment list comes back inside GenericStandardResponseOfListOfAttachmentsResponse
        ''' instead of as a bare collection. Callers reach the list through that wrapper and should
        ''' check it for Nothing before iterating, since XmlSerializer builds it from whatever
        ''' elements the reply holds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetListAttachments", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetListAttachments(ByVal paramAuth As Auth, ByVal request As AttachmentsRequest) As GenericStandardResponseOfListOfAttachmentsResponse
        
        ''' <summary>
        ''' Takes the same AttachmentIdentifier type as DeleteFileAttachment, so one identifier
        ''' value addresses a file both for download and for deletion. The file arrives inside
        ''' GenericStandardResponseOfElectronicInvoiceResponseFile within a single buffered reply,
        ''' because this contract declares no streamed transfer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFileAttachment", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetFileAttachment(ByVal paramAuth As Auth, ByVal request As AttachmentIdentifier) As GenericStandardResponseOfElectronicInvoiceResponseFile
        
        ''' <summary>
        ''' Deletion is also request-reply: the call blocks until the StandardResponse arrives or
        ''' the binding's send timeout expires. A timeout leaves the caller not knowing whether the
        ''' deletion happened on the service side. A retry is expressed by calling again with the
        ''' same identifier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteFileAttachment", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function DeleteFileAttachment(ByVal paramAuth As Auth, ByVal request As AttachmentIdentifier) As StandardResponse
        
        ''' <summary>
        ''' First of the operations that take AuthUser instead of Auth. The two are distinct types,
        ''' so a value of one cannot be passed where the other is declared. EmailBlackListFilter is
        ''' shared with DeleteEmailBlackList, so one filter instance can drive both the read and the
        ''' delete.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetEmailBlackList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetEmailBlackList(ByVal paramAuth As AuthUser, ByVal param As EmailBlackListFilter) As GenericStandardResponseOfEmailBlackListResponse
        
        ''' <summary>
        ''' Writes with an EmailBlackList object, a different type from the EmailBlackListFilter
        ''' taken by GetEmailBlackList and DeleteEmailBlackList. Entries are therefore sent as data
        ''' here, while the read and the delete select entries through a filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetEmailBlackList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetEmailBlackList(ByVal paramAuth As AuthUser, ByVal param As EmailBlackList) As StandardResponse
        
        ''' <summary>
        ''' Shares both AuthUser and EmailBlackListFilter with GetEmailBlackList, so a caller can
        ''' pass the same filter object there first to see the entries matched before deleting them.
        ''' The two calls are independent exchanges, and nothing in the contract stops entries from
        ''' changing between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteEmailBlackList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function DeleteEmailBlackList(ByVal paramAuth As AuthUser, ByVal param As EmailBlackListFilter) As StandardResponse
        
        ''' <summary>
        ''' Uses ElectronicInvoiceEmailFilter, the same filter type taken by
        ''' SetUnlockBlackListEmails and GetElectronicInvoiceEmails, together with Auth rather than
        ''' AuthUser. All three operations can therefore be driven from one filter instance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetBlockElectronicInvoiceEmails", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetBlockElectronicInvoiceEmails(ByVal paramAuth As Auth, ByVal paramFilter As ElectronicInvoiceEmailFilter) As StandardResponse
        
        ''' <summary>
        ''' Has exactly the same parameter and return types as SetBlockElectronicInvoiceEmails. A
        ''' mix-up between the two compiles without error, and only the Action string and the
        ''' method-named wrapper decide which operation the service runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetUnlockBlackListEmails", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetUnlockBlackListEmails(ByVal paramAuth As Auth, ByVal paramFilter As ElectronicInvoiceEmailFilter) As StandardResponse
        
        ''' <summary>
        ''' Takes no arguments and returns a plain String, so it needs no Auth value and its reply
        ''' has no standard response wrapper. The String is read directly from the result element of
        ''' the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ContattoHub", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function ContattoHub() As String
        
        ''' <summary>
        ''' Starts a group of operations that take a single request object and return a matching
        ''' response type, with no separate Auth argument. Any identification of the caller
        ''' therefore has to travel inside CheckClienteFatturaPARequest itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckClienteFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function CheckClienteFatturaPA(ByVal request As CheckClienteFatturaPARequest) As CheckClienteFatturaPAResponse
        
        ''' <summary>
        ''' Uses a request type dedicated to this operation, so adding fields to
        ''' GetInfoCodiceIPAFatturaPARequest changes only this call's message. The response type is
        ''' likewise not shared with any other operation in the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetInfoCodiceIPAFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetInfoCodiceIPAFatturaPA(ByVal request As GetInfoCodiceIPAFatturaPARequest) As GetInfoCodiceIPAFatturaPAResponse
        
        ''' <summary>
        ''' Returns GetInfoUfficiDestinatariFatturaPAResponse, which is distinct from the reply of
        ''' GetInfoCodiceIPAFatturaPA. A result from one of these operations cannot be handed to
        ''' code written for the other without conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetInfoUfficiDestinatariFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetInfoUfficiDestinatariFatturaPA(ByVal request As GetInfoUfficiDestinatariFatturaPARequest) As GetInfoUfficiDestinatariFatturaPAResponse
        
        ''' <summary>
        ''' Pairs Auth with a GetServicePackageInfoRequest. ServicePackageBase is among the known
        ''' types on every operation, so a value of that type can be written where a more general
        ''' type such as Object is declared in a message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetServicePackageInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetServicePackageInfo(ByVal paramAuth As Auth, ByVal request As GetServicePackageInfoRequest) As GetServicePackageInfoResponse
        
        ''' <summary>
        ''' Sends the whole invoice as one SendInvoice object and returns SendInvoiceResponse.
        ''' Because the invoice travels buffered in a single XmlSerializer message, its size is
        ''' bounded by the message size limits of the bindings at both ends, and those limits are
        ''' set in configuration rather than in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendElectronicInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SendElectronicInvoice(ByVal paramAuth As Auth, ByVal paramInvoice As SendInvoice) As SendInvoiceResponse
        
        ''' <summary>
        ''' Returns AuthorizationResponse, the same type as GetAuthorizationSendEmail, so code that
        ''' interprets an authorization reply can be shared between the two. Since both send only
        ''' Auth, the Action string alone decides which check the service performs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAuthorizationVatGroup", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetAuthorizationVatGroup(ByVal paramAuth As Auth) As AuthorizationResponse
        
        ''' <summary>
        ''' Reads invoices without paging, filtered by ElectronicInvoiceFilter.
        ''' ElectronicInvoiceResponse is also the reply of the draft reads,
        ''' GetListElectronicInvoicesEmail and GetElectronicInvoicesWithoutCoworker, so one handler
        ''' can parse all of them. GetElectronicInvoicesPaged is the alternative with its own filter
        ''' and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoices", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoices(ByVal paramAuth As Auth, ByVal paramFilter As ElectronicInvoiceFilter) As ElectronicInvoiceResponse
        
        ''' <summary>
        ''' Selects a file with a FileInvoice object and returns FileResponse. The same reply type
        ''' is used by the outcome file read, the draft download and the two archival file reads, so
        ''' file-saving code written for this call fits those as well. The content is buffered whole
        ''' in the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFileElectronicInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetFileElectronicInvoice(ByVal paramAuth As Auth, ByVal paramFileInvoice As FileInvoice) As FileResponse
        
        ''' <summary>
        ''' Uses ElectronicInvoiceListWsFilter and ElectronicInvoicePagedResponse rather than the
        ''' unpaged types. Moving from GetElectronicInvoices to this call means changing both the
        ''' filter that is built and the reply handling. The client holds no cursor between calls,
        ''' so any page position must be carried in each filter sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoicesPaged", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoicesPaged(ByVal paramAuth As Auth, ByVal param As ElectronicInvoiceListWsFilter) As ElectronicInvoicePagedResponse
        
        ''' <summary>
        ''' Log reads have their own filter and response types. Like the other reads, the result
        ''' comes back in one reply, so any narrowing of what is returned has to be expressed in the
        ''' ElectronicInvoiceLogFilter passed in.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoiceLogs", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoiceLogs(ByVal paramAuth As Auth, ByVal paramFilter As ElectronicInvoiceLogFilter) As ElectronicInvoiceLogResponse
        
        ''' <summary>
        ''' Lists outcomes selected by ElectronicInvoiceOutcomeFilter. Fetching an outcome's file is
        ''' a separate call, GetFileElectronicInvoiceOutcome, so listing and then downloading costs
        ''' two independent round trips.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoiceOutcomes", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoiceOutcomes(ByVal paramAuth As Auth, ByVal paramFilter As ElectronicInvoiceOutcomeFilter) As ElectronicInvoiceOutcomeResponse
        
        ''' <summary>
        ''' Takes a FileOutcome selector instead of FileInvoice but returns the same FileResponse as
        ''' GetFileElectronicInvoice. File-handling code can be shared, while the selector types
        ''' stay distinct and cannot be swapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFileElectronicInvoiceOutcome", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetFileElectronicInvoiceOutcome(ByVal paramAuth As Auth, ByVal paramFileOutcome As FileOutcome) As FileResponse
        
        ''' <summary>
        ''' Uses the dedicated ElectronicInvoiceFilterPdf and ElectronicInvoicePdfResponse types.
        ''' The result comes back in that response type rather than in the shared FileResponse, so
        ''' it needs its own extraction code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoiceToPdf", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoiceToPdf(ByVal paramAuth As Auth, ByVal paramFilter As ElectronicInvoiceFilterPdf) As ElectronicInvoicePdfResponse
        
        ''' <summary>
        ''' Sends only a GetUrlLoginUserRequest, with no Auth argument. Because the contract keeps
        ''' no session, each call stands alone, and nothing obtained from one reply is reused by the
        ''' client on later calls unless the caller passes it in explicitly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetUrlLoginUser", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetUrlLoginUser(ByVal request As GetUrlLoginUserRequest) As GetUrlLoginUserResponse
        
        ''' <summary>
        ''' Shares both UploadElectronicInvoiceRequest and UploadElectronicInvoiceResponse with
        ''' UpdateDraftElectronicInvoice. The same payload object sent to either operation is a
        ''' valid message, so only the Action string distinguishes insert from update.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertDraftElectronicInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function InsertDraftElectronicInvoice(ByVal paramAuth As Auth, ByVal uploadRequest As UploadElectronicInvoiceRequest) As UploadElectronicInvoiceResponse
        
        ''' <summary>
        ''' Identical in signature to InsertDraftElectronicInvoice. Unlike the delete, download,
        ''' get-by-id and set-state draft operations, which name a draft by a transactionId String,
        ''' this one carries whatever identification the upload request type holds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UpdateDraftElectronicInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function UpdateDraftElectronicInvoice(ByVal paramAuth As Auth, ByVal uploadRequest As UploadElectronicInvoiceRequest) As UploadElectronicInvoiceResponse
        
        ''' <summary>
        ''' Takes transactionId as a plain String, so the contract places no constraint on its
        ''' format and any text is sent as given. The same kind of identifier is passed to
        ''' DownloadDraftElectronicInvoice, GetDraftElectronicInvoiceById and
        ''' SetStateDraftElectronicInvoice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteDraftElectronicInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function DeleteDraftElectronicInvoice(ByVal paramAuth As Auth, ByVal transactionId As String) As StandardResponse
        
        ''' <summary>
        ''' compressed is a Boolean value type, so it is always written into the request, and False
        ''' is sent explicitly rather than left out. The draft content returns in FileResponse, just
        ''' as the other file reads do.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DownloadDraftElectronicInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function DownloadDraftElectronicInvoice(ByVal paramAuth As Auth, ByVal transactionId As String, ByVal compressed As Boolean) As FileResponse
        
        ''' <summary>
        ''' Lists drafts using its own ElectronicInvoiceDraftFilter but the shared
        ''' ElectronicInvoiceResponse. Draft lists and sent-invoice lists are therefore parsed by
        ''' the same response type, even though they are selected with different filters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDraftElectronicInvoices", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetDraftElectronicInvoices(ByVal paramAuth As Auth, ByVal paramFilter As ElectronicInvoiceDraftFilter) As ElectronicInvoiceResponse
        
        ''' <summary>
        ''' Looks up a single draft by transactionId, yet returns the same ElectronicInvoiceResponse
        ''' as the list reads rather than a single-draft type. Callers take the draft out of that
        ''' response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDraftElectronicInvoiceById", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetDraftElectronicInvoiceById(ByVal paramAuth As Auth, ByVal transactionId As String) As ElectronicInvoiceResponse
        
        ''' <summary>
        ''' Reads with ElectronicInvoiceEmailFilter, the filter type also sent by
        ''' SetBlockElectronicInvoiceEmails and SetUnlockBlackListEmails. A caller can list e-mails
        ''' with one filter instance and then pass that same instance to either of the two write
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoiceEmails", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoiceEmails(ByVal paramAuth As Auth, ByVal paramFilter As ElectronicInvoiceEmailFilter) As ElectronicInvoiceEmailResponse
        
        ''' <summary>
        ''' The parameter type SendEmail has the same name as this method. VB resolves the name in
        ''' the As clause to the type, so the clash compiles, but renaming either side needs care
        ''' because the method name also names the request wrapper element on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendEmail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SendEmail(ByVal paramAuth As Auth, ByVal paramEmail As SendEmail) As StandardResponse
        
        ''' <summary>
        ''' Takes AuthUser and an InvoiceMode, and returns FileResponseInvoiceEmail instead of the
        ''' FileResponse used by the other file reads. The shared file-handling path does not apply
        ''' to this reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFileElectronicInvoiceEmail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetFileElectronicInvoiceEmail(ByVal paramAuth As AuthUser, ByVal paramInvoiceMode As InvoiceMode) As FileResponseInvoiceEmail
        
        ''' <summary>
        ''' Takes AuthUser together with an Invoice object as its selector, and replies with the
        ''' shared ElectronicInvoiceResponse. List-parsing code written for GetElectronicInvoices
        ''' therefore fits this result as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetListElectronicInvoicesEmail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetListElectronicInvoicesEmail(ByVal paramAuth As AuthUser, ByVal paramInvoice As Invoice) As ElectronicInvoiceResponse
        
        ''' <summary>
        ''' Has the same signature and reply type as GetAuthorizationVatGroup. Nothing in the
        ''' contract ties this call to SendEmail, so any required ordering between the two is left
        ''' to the caller and the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAuthorizationSendEmail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetAuthorizationSendEmail(ByVal paramAuth As Auth) As AuthorizationResponse
        
        ''' <summary>
        ''' Reads with Auth alone and returns TemplateResponse. The matching write,
        ''' SetTemplateEmail, takes a Personalization object rather than this reply type, so a
        ''' read-modify-write means copying values across two types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetTemplateEmail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetTemplateEmail(ByVal paramAuth As Auth) As TemplateResponse
        
        ''' <summary>
        ''' Writes the Personalization object and returns StandardResponse. The request element is
        ''' named paramPersonalization after the parameter, so renaming it changes what the service
        ''' receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetTemplateEmail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetTemplateEmail(ByVal paramAuth As Auth, ByVal paramPersonalization As Personalization) As StandardResponse
        
        ''' <summary>
        ''' Combines AuthUser with a TemplateFilter, while GetCustomerTemplateViewer takes only
        ''' Auth. Both return TemplateViewerResponse, so one handler serves both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetTemplateViewer", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetTemplateViewer(ByVal paramAuth As AuthUser, ByVal paramFilter As TemplateFilter) As TemplateViewerResponse
        
        ''' <summary>
        ''' Has no filter argument, so the selection rests on the Auth value alone. Its reply type
        ''' matches GetTemplateViewer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetCustomerTemplateViewer", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetCustomerTemplateViewer(ByVal paramAuth As Auth) As TemplateViewerResponse
        
        ''' <summary>
        ''' Sends a TemplateViewer object, not the TemplateViewerResponse that the reads return.
        ''' Saving a template that was read therefore means building a TemplateViewer from the
        ''' response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetTemplateViewer", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetTemplateViewer(ByVal paramAuth As Auth, ByVal template As TemplateViewer) As StandardResponse
        
        ''' <summary>
        ''' Follows the single-request form with no Auth parameter. SetFirmatarioRequest and
        ''' SetFirmatarioResponse are dedicated to this operation and shared with no other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetFirmatario", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetFirmatario(ByVal request As SetFirmatarioRequest) As SetFirmatarioResponse
        
        ''' <summary>
        ''' Read side of a get, put and delete set of operations with matching names. Each of the
        ''' three has its own request and response types, so no object is shared among them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetSoggettiFirmatarioFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetSoggettiFirmatarioFatturaPA(ByVal request As GetSoggettiFirmatarioFatturaPARequest) As GetSoggettiFirmatarioFatturaPAResponse
        
        ''' <summary>
        ''' Write in that set. Since it is a separate exchange from GetSoggettiFirmatarioFatturaPA,
        ''' a put made after a get is not atomic with that get.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PutSoggettiFirmatarioFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PutSoggettiFirmatarioFatturaPA(ByVal request As PutSoggettiFirmatarioFatturaPARequest) As PutSoggettiFirmatarioFatturaPAResponse
        
        ''' <summary>
        ''' Delete in that set. The name is singular where the get and put are plural, and its
        ''' request type is independent of theirs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteSoggettoFirmatarioFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function DeleteSoggettoFirmatarioFatturaPA(ByVal request As DeleteSoggettoFirmatarioFatturaPARequest) As DeleteSoggettoFirmatarioFatturaPAResponse
        
        ''' <summary>
        ''' Single request and response with no Auth argument. Each call is independent, so a caller
        ''' that reuses the returned parameters must keep them itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetParametriServizioSdC", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetParametriServizioSdC(ByVal request As GetParametriServizioSdCRequest) As GetParametriServizioSdCResponse
        
        ''' <summary>
        ''' Returns a dedicated response type. Nothing is cached on the client side of this
        ''' contract, so repeated lookups each cost a full round trip unless the caller stores the
        ''' result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetTipologieFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetTipologieFatturaPA(ByVal request As GetTipologieFatturaPARequest) As GetTipologieFatturaPAResponse
        
        ''' <summary>
        ''' Follows the same single-request form. Its request and response types belong to this
        ''' operation alone, so changing them affects no other call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetCodiciUfficioAccreditati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetCodiciUfficioAccreditati(ByVal request As GetCodiciUfficioAccreditatiRequest) As GetCodiciUfficioAccreditatiResponse
        
        ''' <summary>
        ''' Sends AuthUser with an AwsS3StorageReplicaFilter and receives a
        ''' FolderS3StorageReplicaResponse. Both types are specific to this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFolderS3StorageReplica", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetFolderS3StorageReplica(ByVal paramAuth As AuthUser, ByVal paramFilter As AwsS3StorageReplicaFilter) As FolderS3StorageReplicaResponse
        
        ''' <summary>
        ''' Sends only AuthUser. With no filter argument, the contract gives the caller no way to
        ''' narrow the result; all selection happens on the service side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetRecipientCodeChecklists", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetRecipientCodeChecklists(ByVal paramAuth As AuthUser) As RecipientCodeChecklistsResponse
        
        ''' <summary>
        ''' customerID is an Integer value type, so it is always sent, and 0 goes out as 0 rather
        ''' than being omitted. The reply is the shared ElectronicInvoiceResponse.
        ''' SetCoworkerIdForInvoice is the operation that writes the assignment.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoicesWithoutCoworker", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoicesWithoutCoworker(ByVal paramAuth As AuthUser, ByVal customerID As Integer) As ElectronicInvoiceResponse
        
        ''' <summary>
        ''' Takes AuthUser and a SetCoworkerIdForInvoiceParam. Together with
        ''' GetElectronicInvoicesWithoutCoworker it forms a list-then-assign sequence of two
        ''' independent calls with nothing binding them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetCoworkerIdForInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetCoworkerIdForInvoice(ByVal paramAuth As AuthUser, ByVal param As SetCoworkerIdForInvoiceParam) As StandardResponse
        
        ''' <summary>
        ''' Sends a SetInvoiceTotalRequest together with Auth and returns StandardResponse. Any
        ''' outcome detail comes from that object, or a fault is thrown instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetElectronicInvoiceTotal", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetElectronicInvoiceTotal(ByVal paramAuth As Auth, ByVal request As SetInvoiceTotalRequest) As StandardResponse
        
        ''' <summary>
        ''' Returns a bare ElectronicInvoiceState array rather than a wrapper response, so there is
        ''' no standard response object around the result. The passive and draft variants return the
        ''' same element type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetStatesActiveElectronicInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetStatesActiveElectronicInvoice(ByVal paramAuth As Auth) As ElectronicInvoiceState()
        
        ''' <summary>
        ''' Same signature as the active and draft state reads, so only the Action string tells the
        ''' service which set of states to return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetStatesPassiveElectronicInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetStatesPassiveElectronicInvoice(ByVal paramAuth As Auth) As ElectronicInvoiceState()
        
        ''' <summary>
        ''' Returns ElectronicInvoiceState elements, while SetStateDraftElectronicInvoice takes the
        ''' state as a String. The caller must produce that string form itself when writing a state
        ''' back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetStatesDraftElectronicInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetStatesDraftElectronicInvoice(ByVal paramAuth As Auth) As ElectronicInvoiceState()
        
        ''' <summary>
        ''' Takes two String parameters, transactionId and state. The contract accepts any text for
        ''' state, so a value the service does not recognise is not caught until the request reaches
        ''' the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetStateDraftElectronicInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetStateDraftElectronicInvoice(ByVal paramAuth As Auth, ByVal transactionId As String, ByVal state As String) As StandardResponse
        
        ''' <summary>
        ''' Counts invoices selected by ElectronicInvoiceCountersFilter using Auth. It differs from
        ''' GetElectronicInvoiceStateCounters in both filter and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoiceCounters", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoiceCounters(ByVal paramAuth As Auth, ByVal paramFilter As ElectronicInvoiceCountersFilter) As ElectronicInvoiceCountersResponse
        
        ''' <summary>
        ''' Uses AuthUser rather than the Auth taken by the other counter reads. A caller holding
        ''' only an Auth value cannot call it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoiceCounterAnomalies", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoiceCounterAnomalies(ByVal paramAuth As AuthUser, ByVal paramFilter As ElectronicInvoiceCounterAnomaliesFilter) As ElectronicInvoiceCounterAnomaliesResponse
        
        ''' <summary>
        ''' ElectronicInvoiceStateCountersCommonData is listed among the known types on every
        ''' operation, so values of that type can be written where a more general type is declared
        ''' in this or any other message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoiceStateCounters", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoiceStateCounters(ByVal paramAuth As Auth, ByVal paramFilter As ElectronicInvoiceStateCountersFilter) As ElectronicInvoiceStateCountersResponse
        
        ''' <summary>
        ''' Updates state through an ElectronicInvoiceUpdateParams object rather than the
        ''' transactionId and state Strings used for drafts. Active and draft state writes therefore
        ''' build different requests.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetStateActiveElectronicInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetStateActiveElectronicInvoice(ByVal paramAuth As Auth, ByVal request As ElectronicInvoiceUpdateParams) As StandardResponse
        
        ''' <summary>
        ''' Returns a bare ElectronicInvoiceStateDataProcessing array. Its write counterpart takes
        ''' an ElectronicInvoiceStatesDateProcessingParams object instead of these elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetStatesDataProcessingActiveElectronicInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetStatesDataProcessingActiveElectronicInvoice(ByVal paramAuth As Auth) As ElectronicInvoiceStateDataProcessing()
        
        ''' <summary>
        ''' The parameter type is ElectronicInvoiceStatesDateProcessingParams, spelled with Date
        ''' where the read uses Data. Code that builds the request must use this exact type name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetStatesDataProcessingActiveElectronicInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetStatesDataProcessingActiveElectronicInvoice(ByVal paramAuth As Auth, ByVal request As ElectronicInvoiceStatesDateProcessingParams) As StandardResponse
        
        ''' <summary>
        ''' The Auth argument is named customer here, so the request element is customer rather than
        ''' paramAuth. Renaming it to match the other operations would change the message the
        ''' service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SaveTosForService", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SaveTosForService(ByVal customer As Auth, ByVal request As SaveTosForServiceRequest) As StandardResponse
        
        ''' <summary>
        ''' Sends only the Auth value, under the element name customer. The reply type belongs to
        ''' this operation alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetCreditRankServiceInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetCreditRankServiceInfo(ByVal customer As Auth) As GetCreditRankServiceInfoResponse
        
        ''' <summary>
        ''' Same single-argument form as GetCreditRankServiceInfo, with its own response type. Only
        ''' the Action string separates the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetCreditRankReportInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetCreditRankReportInfo(ByVal customer As Auth) As GetCreditRankReportInfoResponse
        
        ''' <summary>
        ''' Pairs the customer Auth with a GetCreditRankReportDownloadRequest. The content returns
        ''' in a dedicated response type rather than FileResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetCreditRankReportDownload", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetCreditRankReportDownload(ByVal customer As Auth, ByVal param As GetCreditRankReportDownloadRequest) As GetCreditRankReportDownloadResponse
        
        ''' <summary>
        ''' Sends a SetCreditRankReportPurchaseRequest and returns its own response type instead of
        ''' StandardResponse, so the reply needs handling specific to this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetCreditRankReportPurchase", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetCreditRankReportPurchase(ByVal customer As Auth, ByVal param As SetCreditRankReportPurchaseRequest) As SetCreditRankReportPurchaseResponse
        
        ''' <summary>
        ''' The parameter sendEmailInformationRequest shares its name with its type. VB's
        ''' case-insensitive name lookup still resolves the As clause to the type, and the element
        ''' name on the wire comes from the parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendEmailInformation", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SendEmailInformation(ByVal customer As Auth, ByVal sendEmailInformationRequest As SendEmailInformationRequest) As StandardResponse
        
        ''' <summary>
        ''' Sends a SetImportElectronicInvoiceUploadRequest with Auth. The whole upload travels
        ''' buffered in one message, so binding size limits apply to it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetImportElectronicInvoiceUpload", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetImportElectronicInvoiceUpload(ByVal paramAuth As Auth, ByVal paramRequest As SetImportElectronicInvoiceUploadRequest) As SetImportElectronicInvoiceUploadResponse
        
        ''' <summary>
        ''' Sends only Auth and returns the import limits in a dedicated response. A caller that
        ''' checks limits before SetImportElectronicInvoiceUpload must make this call first, since
        ''' the contract does not enforce that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetImportElectronicInvoiceLimits", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetImportElectronicInvoiceLimits(ByVal paramAuth As Auth) As GetImportElectronicInvoiceLimitsResponse
        
        ''' <summary>
        ''' Request and response types are dedicated to archive information. Together with
        ''' GetImportElectronicInvoiceFilesInfo, it offers two separate reads over the import data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetImportElectronicInvoiceArchivesInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetImportElectronicInvoiceArchivesInfo(ByVal paramAuth As Auth, ByVal paramRequest As GetImportElectronicInvoiceArchivesInfoRequest) As GetImportElectronicInvoiceArchivesInfoResponse
        
        ''' <summary>
        ''' Uses dedicated files-info request and response types. Its reply type differs from the
        ''' ImportElectronicInvoiceResponse returned by the file delete and file info writes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetImportElectronicInvoiceFilesInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetImportElectronicInvoiceFilesInfo(ByVal paramAuth As Auth, ByVal paramRequest As GetImportElectronicInvoiceFilesInfoRequest) As GetImportElectronicInvoiceFilesInfoResponse
        
        ''' <summary>
        ''' Returns ImportElectronicInvoiceResponse, shared with SetImportElectronicInvoiceFileInfo,
        ''' so one handler can read the result of either write.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetImportElectronicInvoiceFileDelete", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetImportElectronicInvoiceFileDelete(ByVal paramAuth As Auth, ByVal paramRequest As SetImportElectronicInvoiceFileDeleteRequest) As ImportElectronicInvoiceResponse
        
        ''' <summary>
        ''' Shares its reply type with SetImportElectronicInvoiceFileDelete but takes its own
        ''' SetImportElectronicInvoiceFileInfoRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetImportElectronicInvoiceFileInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetImportElectronicInvoiceFileInfo(ByVal paramAuth As Auth, ByVal paramRequest As SetImportElectronicInvoiceFileInfoRequest) As ImportElectronicInvoiceResponse
        
        ''' <summary>
        ''' Takes only Auth, so everything the start acts on must already be known to the service
        ''' from earlier import calls. The client passes nothing else.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetImportElectronicInvoiceStartProcess", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetImportElectronicInvoiceStartProcess(ByVal paramAuth As Auth) As SetImportElectronicInvoiceStartProcessResponse
        
        ''' <summary>
        ''' Uses AuthUser and an ImportElectronicInvoiceCompleteParam, unlike the other import
        ''' operations, which take Auth. The two credential types cannot be substituted for each
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ImportElectronicInvoiceComplete", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function ImportElectronicInvoiceComplete(ByVal paramAuth As AuthUser, ByVal paramRequest As ImportElectronicInvoiceCompleteParam) As ImportElectronicInvoiceCompleteResponse
        
        ''' <summary>
        ''' Reads status with Auth, while the write SetElectronicInvoicesLegalStorageStatus takes
        ''' AuthUser. Reading and writing this status need different credential objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoicesLegalStorageStatus", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoicesLegalStorageStatus(ByVal paramAuth As Auth, ByVal paramFilter As ElectronicInvoiceLegalStorageStatusFilter) As ElectronicInvoiceLegalStorageStatusResponse
        
        ''' <summary>
        ''' Selects with LegalStorageRdV and returns the shared FileResponse. The file content is
        ''' buffered whole in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoicesLegalStorageRdV", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoicesLegalStorageRdV(ByVal paramAuth As Auth, ByVal param As LegalStorageRdV) As FileResponse
        
        ''' <summary>
        ''' Same shape as the RdV read but takes a LegalStoragePdD selector. Both return
        ''' FileResponse, so download handling can be shared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoicesLegalStoragePdD", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoicesLegalStoragePdD(ByVal paramAuth As Auth, ByVal param As LegalStoragePdD) As FileResponse
        
        ''' <summary>
        ''' Takes AuthUser with a ServiceDeactivationRequestParam and returns
        ''' GenericStandardResponseOfListOfServizioConservazioneParams. GetLegalStorageSdcParam uses
        ''' exactly the same types, so the two are told apart only by Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoiceLegalStorageParams", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoiceLegalStorageParams(ByVal paramAuth As AuthUser, ByVal param As ServiceDeactivationRequestParam) As GenericStandardResponseOfListOfServizioConservazioneParams
        
        ''' <summary>
        ''' Identical in signature to GetElectronicInvoiceLegalStorageParams. A request built for
        ''' one of them is equally valid for the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetLegalStorageSdcParam", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetLegalStorageSdcParam(ByVal paramAuth As AuthUser, ByVal param As ServiceDeactivationRequestParam) As GenericStandardResponseOfListOfServizioConservazioneParams
        
        ''' <summary>
        ''' Returns an Int64 inside GenericStandardResponseOfInt64. ReleaseLegalStoragePdvLock is a
        ''' separate call with its own parameter type, and nothing in the contract releases the lock
        ''' automatically when the client fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ObtainLegalStoragePdvLock", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function ObtainLegalStoragePdvLock(ByVal paramAuth As AuthUser, ByVal param As ObtainLegalStoragePdvLockParam) As GenericStandardResponseOfInt64
        
        ''' <summary>
        ''' Takes a ReleaseLegalStoragePdvLockParam and returns StandardResponse. Because it is an
        ''' independent call, a client that stops after ObtainLegalStoragePdvLock never sends it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ReleaseLegalStoragePdvLock", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function ReleaseLegalStoragePdvLock(ByVal paramAuth As AuthUser, ByVal param As ReleaseLegalStoragePdvLockParam) As StandardResponse
        
        ''' <summary>
        ''' Submits a LegalStorageRequestPdd with Auth and gets StandardResponse back.
        ''' GetRequestLegalStoragePddHistory reads with a different type,
        ''' LegalStorageRequestPddType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetRequestLegalStoragePdd", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetRequestLegalStoragePdd(ByVal paramAuth As Auth, ByVal request As LegalStorageRequestPdd) As StandardResponse
        
        ''' <summary>
        ''' Takes a LegalStorageRequestPddType as its selector, not the LegalStorageRequestPdd
        ''' submitted by SetRequestLegalStoragePdd, and returns a dedicated response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetRequestLegalStoragePddHistory", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetRequestLegalStoragePddHistory(ByVal paramAuth As Auth, ByVal request As LegalStorageRequestPddType) As LegalStorageRequestPddResponse
        
        ''' <summary>
        ''' Sends only AuthUser and returns StandardInfoResponse. This is a different reply type
        ''' from the StandardResponse used by most writes, so it needs its own result handling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetStatusRequestLegalStorage", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetStatusRequestLegalStorage(ByVal paramAuth As AuthUser) As StandardInfoResponse
        
        ''' <summary>
        ''' Sends only Auth and receives the counters as a list inside
        ''' GenericStandardResponseOfListOfLegalStorageCounters. The list should be checked for
        ''' Nothing before use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElectronicInvoiceLegalStorageCounters", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElectronicInvoiceLegalStorageCounters(ByVal paramAuth As Auth) As GenericStandardResponseOfListOfLegalStorageCounters
        
        ''' <summary>
        ''' Sends only Auth and receives a list of GetServiceDeactivationStatusResponseItem inside
        ''' the generic standard response wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetServiceDeactivationStatus", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetServiceDeactivationStatus(ByVal paramAuth As Auth) As GenericStandardResponseOfListOfGetServiceDeactivationStatusResponseItem
        
        ''' <summary>
        ''' Single request and response with no Auth argument. Its types belong to this operation
        ''' alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetNomeFileZipFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetNomeFileZipFatturaPA(ByVal request As GetNomeFileZipFatturaPARequest) As GetNomeFileZipFatturaPAResponse
        
        ''' <summary>
        ''' Sends the file inside an UploadFileFatturaPARequest in one buffered message, so binding
        ''' size limits bound what can be uploaded.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/UploadFileFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function UploadFileFatturaPA(ByVal request As UploadFileFatturaPARequest) As UploadFileFatturaPAResponse
        
        ''' <summary>
        ''' Follows the single-request form with dedicated types. The value it returns is not passed
        ''' automatically to any other call in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetIdUnivocoFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetIdUnivocoFatturaPA(ByVal request As GetIdUnivocoFatturaPARequest) As GetIdUnivocoFatturaPAResponse
        
        ''' <summary>
        ''' Has a single-request signature. InvioSdiParamFatturaPA sits beside it with separate
        ''' request and response types, so the two are not interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InvioSdiFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function InvioSdiFatturaPA(ByVal request As InvioSdiFatturaPARequest) As InvioSdiFatturaPAResponse
        
        ''' <summary>
        ''' Parallel to InvioSdiFatturaPA but with its own Param request and response types. Callers
        ''' must build the request type that matches the operation they invoke.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InvioSdiParamFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function InvioSdiParamFatturaPA(ByVal request As InvioSdiParamFatturaPARequest) As InvioSdiParamFatturaPAResponse
        
        ''' <summary>
        ''' Uses dedicated request and response types. It is an independent call, so it can be sent
        ''' any number of times, each as a full round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EsitoInvioSdiFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function EsitoInvioSdiFatturaPA(ByVal request As EsitoInvioSdiFatturaPARequest) As EsitoInvioSdiFatturaPAResponse
        
        ''' <summary>
        ''' Write half of a Set and Get pair with GetProcessoPdVAttivo. Each half has its own
        ''' request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetProcessoPdVAttivo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetProcessoPdVAttivo(ByVal request As SetProcessoPdVAttivoRequest) As SetProcessoPdVAttivoResponse
        
        ''' <summary>
        ''' Read half of that pair. Since the two are separate exchanges, a value read here can
        ''' change before a later set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetProcessoPdVAttivo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetProcessoPdVAttivo(ByVal request As GetProcessoPdVAttivoRequest) As GetProcessoPdVAttivoResponse
        
        ''' <summary>
        ''' Sends a SetPacchettoDiVersamentoFatturaPARequest in one buffered message and returns a
        ''' dedicated response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetPacchettoDiVersamentoFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetPacchettoDiVersamentoFatturaPA(ByVal request As SetPacchettoDiVersamentoFatturaPARequest) As SetPacchettoDiVersamentoFatturaPAResponse
        
        ''' <summary>
        ''' Takes AuthUser with a LegalStoragePdV and returns
        ''' ElectronicInvoicesLegalStoragePdVResponse. It differs from the single-request
        ''' SetPacchettoDiVersamentoFatturaPA in both credentials and types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetLegalStoragePdV", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetLegalStoragePdV(ByVal paramAuth As AuthUser, ByVal param As LegalStoragePdV) As ElectronicInvoicesLegalStoragePdVResponse
        
        ''' <summary>
        ''' Write half of a Set and Get pair with GetStatoProcessoConservazione. The two use
        ''' independent request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetStatoProcessoConservazione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetStatoProcessoConservazione(ByVal request As SetStatoProcessoConservazioneRequest) As SetStatoProcessoConservazioneResponse
        
        ''' <summary>
        ''' Writes status with AuthUser, while the read GetElectronicInvoicesLegalStorageStatus uses
        ''' Auth. The reply type is ElectronicInvoicesLegalStorageStatusResponse, which differs from
        ''' the read's ElectronicInvoiceLegalStorageStatusResponse by one letter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetElectronicInvoicesLegalStorageStatus", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SetElectronicInvoicesLegalStorageStatus(ByVal paramAuth As AuthUser, ByVal param As ElectronicInvoicesLegalStorageStatus) As ElectronicInvoicesLegalStorageStatusResponse
        
        ''' <summary>
        ''' Single request form. ImportaParamFatturaPA has separate types, so each operation needs
        ''' its own request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ImportaFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function ImportaFatturaPA(ByVal request As ImportaFatturaPARequest) As ImportaFatturaPAResponse
        
        ''' <summary>
        ''' Parallel to ImportaFatturaPA, but uses the Param request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ImportaParamFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function ImportaParamFatturaPA(ByVal request As ImportaParamFatturaPARequest) As ImportaParamFatturaPAResponse
        
        ''' <summary>
        ''' Returns its results in a dedicated response type. Any narrowing of the results must be
        ''' set in GetTransazioniSdiFatturaPARequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetTransazioniSdiFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetTransazioniSdiFatturaPA(ByVal request As GetTransazioniSdiFatturaPARequest) As GetTransazioniSdiFatturaPAResponse
        
        ''' <summary>
        ''' Uses dedicated request and response types. Fetching an outcome file is the separate
        ''' GetFileEsitoFatturaPA call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetEsitiSdiFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetEsitiSdiFatturaPA(ByVal request As GetEsitiSdiFatturaPARequest) As GetEsitiSdiFatturaPAResponse
        
        ''' <summary>
        ''' Reads logs through a request and response pair specific to this operation. It shares
        ''' neither type with GetElectronicInvoiceLogs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetLogFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetLogFatturaPA(ByVal request As GetLogFatturaPARequest) As GetLogFatturaPAResponse
        
        ''' <summary>
        ''' Selects the file by a different request type from GetFileFatturaPA, so the two reads
        ''' need different request objects even though both return a file.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFileFatturaPAbyIdSdi", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetFileFatturaPAbyIdSdi(ByVal request As GetFileFatturaPAbyIdSdiRequest) As GetFileFatturaPAbyIdSdiResponse
        
        ''' <summary>
        ''' Uses GetFileFatturaPARequest rather than the byIdSdi variant. The reply type is specific
        ''' to this operation and is not FileResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFileFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetFileFatturaPA(ByVal request As GetFileFatturaPARequest) As GetFileFatturaPAResponse
        
        ''' <summary>
        ''' Returns its own response type rather than FileResponse, so it needs handling separate
        ''' from GetFileElectronicInvoiceOutcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFileEsitoFatturaPA", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetFileEsitoFatturaPA(ByVal request As GetFileEsitoFatturaPARequest) As GetFileEsitoFatturaPAResponse
        
        ''' <summary>
        ''' Read half of the pair with SetStatoProcessoConservazione. Its result is a point-in-time
        ''' value, since nothing links successive calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetStatoProcessoConservazione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetStatoProcessoConservazione(ByVal request As GetStatoProcessoConservazioneRequest) As GetStatoProcessoConservazioneResponse
        
        ''' <summary>
        ''' Single request form with dedicated types, separate from
        ''' GetElectronicInvoicesLegalStorageRdV, which returns FileResponse and takes Auth.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetRapportoVersamento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetRapportoVersamento(ByVal request As GetRapportoVersamentoRequest) As GetRapportoVersamentoResponse
        
        ''' <summary>
        ''' Uses dedicated request and response types, separate from
        ''' GetElectronicInvoicesLegalStoragePdD, which returns FileResponse and takes Auth.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetPacchettoDistribuzione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetPacchettoDistribuzione(ByVal request As GetPacchettoDistribuzioneRequest) As GetPacchettoDistribuzioneResponse
        
        ''' <summary>
        ''' Takes no arguments and returns a plain String, like ContattoHub. It needs no Auth value,
        ''' and its reply has no standard response wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetVersionHub", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfNullableOfStatoArchiviazione)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfString)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(BasicConditionOfInt64)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(StandardListResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Send)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ElectronicInvoiceStateCountersCommonData)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ServicePackageBase)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetVersionHub() As String
        
    End Interface
    
End Namespace
