' Declares the reply payload types for an XML service, each one extending StandardResponse and
' adding between one and three members that XmlSerializer reads and writes in the service's XML
' namespace. Every property follows the same pattern. A private backing field holds the value, the
' getter returns it, and the setter stores it and then calls the inherited RaisePropertyChanged
' with the property name. Order values fix the element sequence within each class, and a base
' class's members are written before those of the derived class. FileResponse and
' ElectronicInvoiceResponse declare XmlInclude so that their subclasses can be deserialized where
' the base type is declared. Byte arrays travel as base64 text.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class GenericStandardResponseOfListOfLegalStorageCounters
        Inherits StandardResponse
        
        ''' <summary>
        ''' Holds the array exactly as the serializer or caller supplied it. It stays Nothing when
        ''' the reply carries no Data element, so readers must check for Nothing before looping.
        ''' </summary>
        Private dataField() As LegalStorageCounters
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Data() As LegalStorageCounters()
            Get
                ' Returns the stored array reference itself, so changing its elements alters this
                ' object's state without any change notification.
                Return Me.dataField
            End Get
            Set
                ' Replaces only the reference. A caller that later edits the array it passed in
                ' also edits this response, because arrays are reference types.
                Me.dataField = value
                ' Fires the notification on every assignment, even when the new array is the one
                ' already stored. The name is a literal string, so a rename of the property must
                ' also update this text.
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class StandardInfoResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Plain text reply. Nothing shown in this file limits its content or length, and it stays
        ''' Nothing when the element is absent from the XML.
        ''' </summary>
        Private infoMessageField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property InfoMessage() As String
            Get
                Return Me.infoMessageField
            End Get
            Set
                ' Accepts Nothing as well as empty text. The setter does not check the value, so
                ' both states reach the notification below unchanged.
                Me.infoMessageField = value
                Me.RaisePropertyChanged("InfoMessage")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class LegalStorageRequestPddResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Element type is RequestLegalStorageHistory. XmlArray puts each entry inside a single
        ''' Histories wrapper element instead of repeating Histories at the class level.
        ''' </summary>
        Private historiesField() As RequestLegalStorageHistory
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Histories() As RequestLegalStorageHistory()
            Get
                Return Me.historiesField
            End Get
            Set
                Me.historiesField = value
                Me.RaisePropertyChanged("Histories")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class GenericStandardResponseOfInt64
        Inherits StandardResponse
        
        ''' <summary>
        ''' Long is a value type, so a reply without this element leaves 0 here, and a missing value
        ''' cannot be told apart from an explicit zero.
        ''' </summary>
        Private dataField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Data() As Long
            Get
                Return Me.dataField
            End Get
            Set
                ' Any Int64 value is accepted. No range check happens in this setter.
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class GenericStandardResponseOfListOfServizioConservazioneParams
        Inherits StandardResponse
        
        ''' <summary>
        ''' Shares the field name dataField with other classes in this namespace, but each class
        ''' declares its own field, so the types do not interact.
        ''' </summary>
        Private dataField() As ServizioConservazioneParams
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Data() As ServizioConservazioneParams()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceLegalStorageStatusResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' The field and property share the name of their element type. In VB, type references
        ''' inside the class still resolve through the As clause, but any rename must keep the XML
        ''' element name stable for the service.
        ''' </summary>
        Private electronicInvoiceLegalStorageStatusField() As ElectronicInvoiceLegalStorageStatus
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property ElectronicInvoiceLegalStorageStatus() As ElectronicInvoiceLegalStorageStatus()
            Get
                Return Me.electronicInvoiceLegalStorageStatusField
            End Get
            Set
                Me.electronicInvoiceLegalStorageStatusField = value
                ' Notifies under the property name, which matches the serialized array wrapper
                ' name because no ElementName is given in the attribute.
                Me.RaisePropertyChanged("ElectronicInvoiceLegalStorageStatus")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ImportElectronicInvoiceCompleteResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Each ImportElectronicInvoiceCompleteResponseItem is itself a StandardResponse, so every
        ''' entry carries the base response members as well as its own Data.
        ''' </summary>
        Private dataField() As ImportElectronicInvoiceCompleteResponseItem
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Data() As ImportElectronicInvoiceCompleteResponseItem()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ImportElectronicInvoiceCompleteResponseItem
        Inherits StandardResponse
        
        ''' <summary>
        ''' A single nested object, not an array. XmlElement writes it as one child element, which
        ''' stays absent when this field is Nothing.
        ''' </summary>
        Private dataField As ImportElectronicInvoiceCompleteItem
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Data() As ImportElectronicInvoiceCompleteItem
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class SetImportElectronicInvoiceStartProcessResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Text identifier returned by the import start call. Nothing here validates its format,
        ''' and it is Nothing when the reply omits it.
        ''' </summary>
        Private importIdField As String
        
        ''' <summary>
        ''' Nullable wrapper around a value type. Nothing means no error code was sent, which is
        ''' distinct from the enum's default member.
        ''' </summary>
        Private errorCodeField As System.Nullable(Of ImportElectronicInvoiceCompleteErrorCode)
        
        ''' <summary>
        ''' Free text that goes with ErrorCode. The code does not tie the two together, so either
        ''' can be set without the other.
        ''' </summary>
        Private errorDescriptionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ImportId() As String
            Get
                Return Me.importIdField
            End Get
            Set
                Me.importIdField = value
                Me.RaisePropertyChanged("ImportId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property ErrorCode() As System.Nullable(Of ImportElectronicInvoiceCompleteErrorCode)
            Get
                ' Returns the Nullable as is. Callers should test HasValue before reading Value,
                ' since reading Value on Nothing throws InvalidOperationException.
                Return Me.errorCodeField
            End Get
            Set
                ' With IsNullable set to true, assigning Nothing makes the serializer write an
                ' element marked xsi:nil instead of omitting it. This keeps Order 1 present in the
                ' sequence.
                Me.errorCodeField = value
                Me.RaisePropertyChanged("ErrorCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ErrorDescription() As String
            Get
                Return Me.errorDescriptionField
            End Get
            Set
                Me.errorDescriptionField = value
                Me.RaisePropertyChanged("ErrorDescription")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ImportElectronicInvoiceResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Same shape as the error pair in SetImportElectronicInvoiceStartProcessResponse, but
        ''' declared separately, so the two classes are not interchangeable in code.
        ''' </summary>
        Private errorCodeField As System.Nullable(Of ImportElectronicInvoiceCompleteErrorCode)
        
        Private errorDescriptionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property ErrorCode() As System.Nullable(Of ImportElectronicInvoiceCompleteErrorCode)
            Get
                ' Returns Nothing when the service reported no error code. That is the usual
                ' success case to check for first.
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
                Me.RaisePropertyChanged("ErrorCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ErrorDescription() As String
            Get
                Return Me.errorDescriptionField
            End Get
            Set
                Me.errorDescriptionField = value
                Me.RaisePropertyChanged("ErrorDescription")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class GetImportElectronicInvoiceFilesInfoResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Each entry is a GetImportElectronicInvoiceInfoResponseItem. The page's items are
        ''' serialized first, at Order 0, before the token and the last-page flag.
        ''' </summary>
        Private dataField() As GetImportElectronicInvoiceInfoResponseItem
        
        ''' <summary>
        ''' Opaque bytes for continuing a paged listing. This class never inspects or builds them;
        ''' it only stores them and moves them as base64.
        ''' </summary>
        Private paginationTokenField() As Byte
        
        ''' <summary>
        ''' Boolean value type: when the element is missing it reads as False. A reply that omits it
        ''' is therefore treated like one that says more pages follow.
        ''' </summary>
        Private isLastPageField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Data() As GetImportElectronicInvoiceInfoResponseItem()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=1)>  _
        Public Property PaginationToken() As Byte()
            Get
                Return Me.paginationTokenField
            End Get
            Set
                ' Stores the token bytes by reference. Reusing or editing the same array after
                ' assignment changes what this response would serialize.
                Me.paginationTokenField = value
                Me.RaisePropertyChanged("PaginationToken")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property IsLastPage() As Boolean
            Get
                Return Me.isLastPageField
            End Get
            Set
                ' No link to PaginationToken is enforced. Setting True does not clear the token,
                ' and setting False does not require one.
                Me.isLastPageField = value
                Me.RaisePropertyChanged("IsLastPage")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class GetImportElectronicInvoiceArchivesInfoResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Holds group items rather than the per-file items of
        ''' GetImportElectronicInvoiceFilesInfoResponse. No paging members are declared here.
        ''' </summary>
        Private dataField() As GetImportElectronicInvoiceArchivesResponseGroupItem
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Data() As GetImportElectronicInvoiceArchivesResponseGroupItem()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class GetImportElectronicInvoiceLimitsResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' One InvoiceArchiveLimits object. When the reply omits it the field stays Nothing, so
        ''' reading its members needs a Nothing check.
        ''' </summary>
        Private dataField As InvoiceArchiveLimits
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Data() As InvoiceArchiveLimits
            Get
                ' Returns the shared object reference. Changes made through it are not announced
                ' by this class.
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class SetImportElectronicInvoiceUploadResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Identifier carried as raw bytes and written as base64 text. Its length and meaning are
        ''' not checked in this class.
        ''' </summary>
        Private requestIdField() As Byte
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=0)>  _
        Public Property RequestId() As Byte()
            Get
                ' Returns the same array instance each time, so two callers reading RequestId see
                ' each other's edits.
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = value
                Me.RaisePropertyChanged("RequestId")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class SetCreditRankReportPurchaseResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Typed CreditRankReportId object rather than a string or number. Its structure is defined
        ''' by that type, not here.
        ''' </summary>
        Private reportIdField As CreditRankReportId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ReportId() As CreditRankReportId
            Get
                Return Me.reportIdField
            End Get
            Set
                Me.reportIdField = value
                Me.RaisePropertyChanged("ReportId")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class GetCreditRankReportDownloadResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Holds one CreditRankReportFile element. It is Nothing when the download reply carries no
        ''' file element.
        ''' </summary>
        Private reportFileField As CreditRankReportFile
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ReportFile() As CreditRankReportFile
            Get
                Return Me.reportFileField
            End Get
            Set
                Me.reportFileField = value
                Me.RaisePropertyChanged("ReportFile")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class GetCreditRankReportInfoResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Array of CreditRankReportInfo items under one wrapper element. An empty wrapper gives an
        ''' empty array, while a missing wrapper leaves Nothing.
        ''' </summary>
        Private creditRankReportInfosField() As CreditRankReportInfo
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property CreditRankReportInfos() As CreditRankReportInfo()
            Get
                Return Me.creditRankReportInfosField
            End Get
            Set
                Me.creditRankReportInfosField = value
                Me.RaisePropertyChanged("CreditRankReportInfos")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class GetCreditRankServiceInfoResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Single CreditRankCreditsInfo object. No array or paging is involved for this reply.
        ''' </summary>
        Private creditsInfoField As CreditRankCreditsInfo
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property CreditsInfo() As CreditRankCreditsInfo
            Get
                Return Me.creditsInfoField
            End Get
            Set
                Me.creditsInfoField = value
                Me.RaisePropertyChanged("CreditsInfo")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceStateCountersResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Named Results rather than Data. The serialized element name follows the property name,
        ''' so renaming it would break reading of existing replies.
        ''' </summary>
        Private resultsField() As ElectronicInvoiceStateCountersAllData
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Results() As ElectronicInvoiceStateCountersAllData()
            Get
                Return Me.resultsField
            End Get
            Set
                Me.resultsField = value
                Me.RaisePropertyChanged("Results")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceCounterAnomaliesResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Array of ElectronicInvoiceCounterAnomaliesData. It is written inside one wrapper element
        ''' named after the property.
        ''' </summary>
        Private electronicInvoiceCounterAnomaliesField() As ElectronicInvoiceCounterAnomaliesData
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property ElectronicInvoiceCounterAnomalies() As ElectronicInvoiceCounterAnomaliesData()
            Get
                Return Me.electronicInvoiceCounterAnomaliesField
            End Get
            Set
                Me.electronicInvoiceCounterAnomaliesField = value
                Me.RaisePropertyChanged("ElectronicInvoiceCounterAnomalies")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceCountersResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Array of ElectronicInvoiceCountersData, distinct from the all-data type used by
        ''' ElectronicInvoiceStateCountersResponse.
        ''' </summary>
        Private electronicInvoiceCountersField() As ElectronicInvoiceCountersData
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property ElectronicInvoiceCounters() As ElectronicInvoiceCountersData()
            Get
                Return Me.electronicInvoiceCountersField
            End Get
            Set
                Me.electronicInvoiceCountersField = value
                Me.RaisePropertyChanged("ElectronicInvoiceCounters")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class RecipientCodeChecklistsResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Singular property name but array type. Each entry is a RecipientCodeConversion, and the
        ''' wrapper element keeps the name RecipientCode.
        ''' </summary>
        Private recipientCodeField() As RecipientCodeConversion
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property RecipientCode() As RecipientCodeConversion()
            Get
                Return Me.recipientCodeField
            End Get
            Set
                Me.recipientCodeField = value
                Me.RaisePropertyChanged("RecipientCode")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class FolderS3StorageReplicaResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Plain string array. XmlArray wraps the items, and each string becomes its own child
        ''' element.
        ''' </summary>
        Private foldernameField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Foldername() As String()
            Get
                ' The array may contain Nothing entries if the caller set them. The getter returns
                ' whatever is stored without filtering.
                Return Me.foldernameField
            End Get
            Set
                Me.foldernameField = value
                Me.RaisePropertyChanged("Foldername")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class CodiciUfficioResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Array of CodiceUfficio entries, returned under the wrapper element CodiciUfficio.
        ''' </summary>
        Private codiciUfficioField() As CodiceUfficio
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property CodiciUfficio() As CodiceUfficio()
            Get
                Return Me.codiciUfficioField
            End Get
            Set
                Me.codiciUfficioField = value
                Me.RaisePropertyChanged("CodiciUfficio")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class FirmatarioResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Integer value type, so an absent element reads as 0. Code that treats 0 as "no id"
        ''' relies on that default.
        ''' </summary>
        Private idFirmatarioField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdFirmatario() As Integer
            Get
                Return Me.idFirmatarioField
            End Get
            Set
                Me.idFirmatarioField = value
                Me.RaisePropertyChanged("IdFirmatario")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class TemplateViewerResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Property and field share the type name TemplateViewer. A Nothing value means the reply
        ''' had no such element.
        ''' </summary>
        Private templateViewerField As TemplateViewer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property TemplateViewer() As TemplateViewer
            Get
                Return Me.templateViewerField
            End Get
            Set
                Me.templateViewerField = value
                Me.RaisePropertyChanged("TemplateViewer")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class FileResponseInvoiceEmail
        Inherits StandardResponse
        
        ''' <summary>
        ''' Mirrors FileResponse.Filename, but this class does not inherit FileResponse, so it
        ''' cannot be passed where a FileResponse is expected.
        ''' </summary>
        Private filenameField As String
        
        ''' <summary>
        ''' File content as bytes, written as base64 text. Large files are therefore held entirely
        ''' in memory as one array.
        ''' </summary>
        Private fileField() As Byte
        
        ''' <summary>
        ''' Typed as SdiTipoNotificaAR and written at Order 2, after Filename and File.
        ''' </summary>
        Private outcomeField As SdiTipoNotificaAR
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
                Me.RaisePropertyChanged("Filename")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=1)>  _
        Public Property File() As Byte()
            Get
                ' Returns the live byte array, not a copy. Modifying it changes the content this
                ' response would serialize.
                Return Me.fileField
            End Get
            Set
                Me.fileField = value
                Me.RaisePropertyChanged("File")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Outcome() As SdiTipoNotificaAR
            Get
                Return Me.outcomeField
            End Get
            Set
                Me.outcomeField = value
                Me.RaisePropertyChanged("Outcome")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceEmailResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Array of ElectronicInvoiceEmail items. Nothing when the reply has no Emails element.
        ''' </summary>
        Private emailsField() As ElectronicInvoiceEmail
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Emails() As ElectronicInvoiceEmail()
            Get
                Return Me.emailsField
            End Get
            Set
                Me.emailsField = value
                Me.RaisePropertyChanged("Emails")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ElectronicInvoicePdfResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Each entry is an ElectronicInvoiceResponseFile. The class adds no filename or byte
        ''' members of its own.
        ''' </summary>
        Private filesField() As ElectronicInvoiceResponseFile
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Files() As ElectronicInvoiceResponseFile()
            Get
                Return Me.filesField
            End Get
            Set
                Me.filesField = value
                Me.RaisePropertyChanged("Files")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceOutcomeResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Array of ElectronicInvoiceOutcome items under the ElectronicInvoiceOutcomes wrapper.
        ''' </summary>
        Private electronicInvoiceOutcomesField() As ElectronicInvoiceOutcome
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property ElectronicInvoiceOutcomes() As ElectronicInvoiceOutcome()
            Get
                Return Me.electronicInvoiceOutcomesField
            End Get
            Set
                Me.electronicInvoiceOutcomesField = value
                Me.RaisePropertyChanged("ElectronicInvoiceOutcomes")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceLogResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Array of ElectronicInvoiceLog entries. No ordering among entries is imposed by this
        ''' class; they are kept in the order received.
        ''' </summary>
        Private electronicInvoiceLogsField() As ElectronicInvoiceLog
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property ElectronicInvoiceLogs() As ElectronicInvoiceLog()
            Get
                Return Me.electronicInvoiceLogsField
            End Get
            Set
                Me.electronicInvoiceLogsField = value
                Me.RaisePropertyChanged("ElectronicInvoiceLogs")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TemplateResponse))>  _
    Public Class FileResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Because of the XmlInclude on this class, a reply typed as FileResponse may deserialize
        ''' into a TemplateResponse that carries extra members.
        ''' </summary>
        Private filenameField As String
        
        ''' <summary>
        ''' Bytes written as base64 at Order 1, after Filename. The subclass TemplateResponse
        ''' inherits this field and property unchanged.
        ''' </summary>
        Private fileField() As Byte
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
                Me.RaisePropertyChanged("Filename")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=1)>  _
        Public Property File() As Byte()
            Get
                Return Me.fileField
            End Get
            Set
                ' Setting File does not update Filename. Callers must keep the two consistent
                ' themselves.
                Me.fileField = value
                Me.RaisePropertyChanged("File")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class TemplateResponse
        Inherits FileResponse
        
        ''' <summary>
        ''' Order 0 here is local to TemplateResponse. The serializer writes the inherited Filename
        ''' and File first, then Subject and KeyWords.
        ''' </summary>
        Private subjectField As String
        
        ''' <summary>
        ''' String array inside one KeyWords wrapper, at Order 1 within this class, so it comes
        ''' after Subject in the XML.
        ''' </summary>
        Private keyWordsField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
                Me.RaisePropertyChanged("Subject")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property KeyWords() As String()
            Get
                Return Me.keyWordsField
            End Get
            Set
                ' Calls RaisePropertyChanged from the FileResponse chain, since this class
                ' declares no version of its own.
                Me.keyWordsField = value
                Me.RaisePropertyChanged("KeyWords")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoicePagedResponse))>  _
    Public Class ElectronicInvoiceResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Each ElectronicInvoice is written inside the ElectronicInvoices wrapper at Order 0,
        ''' ahead of CustomerDataConsumption.
        ''' </summary>
        Private electronicInvoicesField() As ElectronicInvoice
        
        ''' <summary>
        ''' Single CustomerDataConsumption element at Order 1. It can be Nothing independently of
        ''' the invoice array.
        ''' </summary>
        Private customerDataConsumptionField As CustomerDataConsumption
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property ElectronicInvoices() As ElectronicInvoice()
            Get
                Return Me.electronicInvoicesField
            End Get
            Set
                Me.electronicInvoicesField = value
                Me.RaisePropertyChanged("ElectronicInvoices")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property CustomerDataConsumption() As CustomerDataConsumption
            Get
                ' Returns Nothing when the reply omitted this element. Callers must not assume it
                ' is present whenever invoices are returned.
                Return Me.customerDataConsumptionField
            End Get
            Set
                Me.customerDataConsumptionField = value
                Me.RaisePropertyChanged("CustomerDataConsumption")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ElectronicInvoicePagedResponse
        Inherits ElectronicInvoiceResponse
        
        ''' <summary>
        ''' Opaque paging bytes that the subclass adds. They are serialized after the two inherited
        ''' ElectronicInvoiceResponse members, despite Order 0.
        ''' </summary>
        Private nextPageIndexField() As Byte
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=0)>  _
        Public Property NextPageIndex() As Byte()
            Get
                Return Me.nextPageIndexField
            End Get
            Set
                ' No check ties NextPageIndex to the invoice array. An empty page can still carry
                ' a token, and a full page may have none.
                Me.nextPageIndexField = value
                Me.RaisePropertyChanged("NextPageIndex")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class AuthorizationResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Three states: Nothing, True or False. Because IsNullable is true, Nothing is written as
        ''' an xsi:nil element rather than left out.
        ''' </summary>
        Private authorizationField As System.Nullable(Of Boolean)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Authorization() As System.Nullable(Of Boolean)
            Get
                Return Me.authorizationField
            End Get
            Set
                ' Accepts Nothing. Callers reading the result must handle it apart from False, for
                ' example by using GetValueOrDefault only if Nothing should count as False.
                Me.authorizationField = value
                Me.RaisePropertyChanged("Authorization")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class GetServicePackageInfoResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Property and field are named after the ServicePackageInfo element type. The array holds
        ''' one entry per package returned.
        ''' </summary>
        Private servicePackageInfoField() As ServicePackageInfo
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property ServicePackageInfo() As ServicePackageInfo()
            Get
                Return Me.servicePackageInfoField
            End Get
            Set
                Me.servicePackageInfoField = value
                ' This is the last property in the namespace. Its notification follows the same
                ' literal-name rule as every other setter in this file.
                Me.RaisePropertyChanged("ServicePackageInfo")
            End Set
        End Property
    End Class
    
End Namespace
