' Data classes for an XML web-service contract: an upload request that wraps an array of per-file
' requests, an upload response with a result code, message and per-file results, and filter
' objects for querying PDFs, outcomes and logs, plus a RangeCondition with byte-array, page-size
' and time-limit settings. Every class keeps each value in a private field and exposes it through
' a property. The XmlSerializer reads and writes these properties in the element order fixed by
' their Order arguments. Every setter raises PropertyChanged through the class's own
' RaisePropertyChanged. No class validates its values or needs its properties set in any order.
Option Strict On
Option Explicit On


Namespace DorvoRoDocHubWS
    
    ''' <summary>
    ''' The XmlType namespace puts this type's elements in that XML namespace, so the service and
    ''' this client must agree on it. Because some members carry an Order argument, XmlSerializer
    ''' requires an Order on every serialized element member of the class, so a new property here
    ''' must get the next Order number (3) or serialization fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class UploadElectronicInvoiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the default value of the ResultCode type until a response sets it, so a freshly
        ''' built object reports that default rather than "no result".
        ''' </summary>
        Private resultCodeField As ResultCode
        
        ''' <summary>
        ''' Stays Nothing when the response carries no message; XmlSerializer omits a Nothing string
        ''' element on write and leaves the field Nothing on read.
        ''' </summary>
        Private errorMessageField As String
        
        ''' <summary>
        ''' Filled from the XmlArray wrapper element during deserialization; a missing wrapper
        ''' leaves it Nothing, while an empty wrapper gives an array of length zero, so callers must
        ''' handle both cases.
        ''' </summary>
        Private uploadedFilesField() As UploadElectronicInvoiceFileResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ResultCode() As ResultCode
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
                ' The event fires on every assignment, including one that stores the same value
                ' again, because nothing compares the old and new values first.
                Me.RaisePropertyChanged("ResultCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
                Me.RaisePropertyChanged("ErrorMessage")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
        Public Property UploadedFiles() As UploadElectronicInvoiceFileResponse()
            Get
                Return Me.uploadedFilesField
            End Get
            Set
                Me.uploadedFilesField = value
                ' Only replacing the whole array raises the event; writing into an element of the
                ' existing array changes what is serialized without any notification.
                Me.RaisePropertyChanged("UploadedFiles")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for properties it adds; each property
        ''' setter passes its own name as a string literal.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to be invoked.
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                ' The property name is a literal string, so renaming a property without renaming
                ' this string makes listeners receive a name that no longer exists.
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class UploadElectronicInvoiceFileRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One file entry inside UploadElectronicInvoiceRequest.UploadingFiles. Its seven
        ''' properties serialize in Order 0 to 6. The string fields are omitted from the XML when
        ''' Nothing, and this class does not check any of them.
        ''' </summary>
        Private transactionIdField As String
        
        Private fileNameField As String
        
        ''' <summary>
        ''' Serialized as base64 text because of DataType base64Binary, which costs four characters
        ''' for every three bytes or part of three. For example, the bytes 1, 2, 3 become "AQID",
        ''' and a 1000-byte file becomes 4 × ceil(1000/3) = 1336 characters.
        ''' </summary>
        Private contentField() As Byte
        
        Private stateInvoiceField As String
        
        ''' <summary>
        ''' A plain Boolean is always written, so an unset instance sends False and the receiver
        ''' cannot tell "not set" from "false".
        ''' </summary>
        Private proformaInvoiceField As Boolean
        
        Private pathFileInvoiceField As String
        
        ''' <summary>
        ''' Nullable with IsNullable true, so Nothing is written as an empty element marked xsi:nil
        ''' instead of being left out, and reading such an element gives Nothing back.
        ''' </summary>
        Private autoInvoiceTD01Field As System.Nullable(Of Boolean)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property TransactionId() As String
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
                Me.RaisePropertyChanged("TransactionId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
                Me.RaisePropertyChanged("FileName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=2)>  _
        Public Property Content() As Byte()
            Get
                Return Me.contentField
            End Get
            Set
                ' The setter keeps the array reference it is given rather than a copy, so later
                ' edits to that array by the caller change the bytes that will be serialized.
                Me.contentField = value
                Me.RaisePropertyChanged("Content")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property StateInvoice() As String
            Get
                Return Me.stateInvoiceField
            End Get
            Set
                Me.stateInvoiceField = value
                Me.RaisePropertyChanged("StateInvoice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property ProformaInvoice() As Boolean
            Get
                Return Me.proformaInvoiceField
            End Get
            Set
                Me.proformaInvoiceField = value
                ' Raised even though a Boolean can only flip between two values, because the
                ' setter does not check for an unchanged value.
                Me.RaisePropertyChanged("ProformaInvoice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property PathFileInvoice() As String
            Get
                Return Me.pathFileInvoiceField
            End Get
            Set
                Me.pathFileInvoiceField = value
                Me.RaisePropertyChanged("PathFileInvoice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property AutoInvoiceTD01() As System.Nullable(Of Boolean)
            Get
                Return Me.autoInvoiceTD01Field
            End Get
            Set
                Me.autoInvoiceTD01Field = value
                ' Assigning Nothing also raises the event, since Nothing is a valid state for this
                ' nullable property.
                Me.RaisePropertyChanged("AutoInvoiceTD01")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class UploadElectronicInvoiceRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized as one wrapper element holding one child element per array item, named after
        ''' the item type by default. A Nothing array is omitted, while a zero-length array gives an
        ''' empty wrapper.
        ''' </summary>
        Private uploadingFilesField() As UploadElectronicInvoiceFileRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property UploadingFiles() As UploadElectronicInvoiceFileRequest()
            Get
                Return Me.uploadingFilesField
            End Get
            Set
                ' The request owns only this array reference; the per-file objects inside it raise
                ' their own PropertyChanged events, which do not bubble up to this class.
                Me.uploadingFilesField = value
                Me.RaisePropertyChanged("UploadingFiles")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceFilterPdf
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Filter object whose nullable members (IdSdi, FileType, SimplifiedView) are written as
        ''' xsi:nil elements when Nothing. Its string members are omitted when Nothing, and
        ''' GetAttachments is always sent. Nothing here checks that any combination of criteria is
        ''' present.
        ''' </summary>
        Private idSdiField As System.Nullable(Of Long)
        
        Private filenameField As String
        
        ''' <summary>
        ''' A nullable enumeration value, written by the enumeration member's XML name when set and
        ''' as xsi:nil when Nothing.
        ''' </summary>
        Private fileTypeField As System.Nullable(Of TipoFile)
        
        Private codiceUfficioField As String
        
        Private idEsitoField As String
        
        ''' <summary>
        ''' Non-nullable, so it is serialized as False unless set, unlike SimplifiedView just below,
        ''' which can be left unset.
        ''' </summary>
        Private getAttachmentsField As Boolean
        
        Private simplifiedViewField As System.Nullable(Of Boolean)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property IdSdi() As System.Nullable(Of Long)
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                ' Same notify-on-every-set rule as the other setters, so binding code sees
                ' assignments of Nothing here too.
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property FileType() As System.Nullable(Of TipoFile)
            Get
                Return Me.fileTypeField
            End Get
            Set
                Me.fileTypeField = value
                Me.RaisePropertyChanged("FileType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property CodiceUfficio() As String
            Get
                Return Me.codiceUfficioField
            End Get
            Set
                Me.codiceUfficioField = value
                Me.RaisePropertyChanged("CodiceUfficio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property IdEsito() As String
            Get
                Return Me.idEsitoField
            End Get
            Set
                Me.idEsitoField = value
                Me.RaisePropertyChanged("IdEsito")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property GetAttachments() As Boolean
            Get
                Return Me.getAttachmentsField
            End Get
            Set
                Me.getAttachmentsField = value
                Me.RaisePropertyChanged("GetAttachments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property SimplifiedView() As System.Nullable(Of Boolean)
            Get
                Return Me.simplifiedViewField
            End Get
            Set
                Me.simplifiedViewField = value
                Me.RaisePropertyChanged("SimplifiedView")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FileOutcome
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries a single string; when IdOutcome is Nothing the serialized element is empty of
        ''' content because the only child is omitted.
        ''' </summary>
        Private idOutcomeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdOutcome() As String
            Get
                Return Me.idOutcomeField
            End Get
            Set
                Me.idOutcomeField = value
                Me.RaisePropertyChanged("IdOutcome")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceOutcomeFilter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Outcome filter in which IdSdi and StatusLegalStorage are sent as xsi:nil when Nothing,
        ''' and the two strings are omitted when Nothing. DataFullOutcomes is always written,
        ''' defaulting to False.
        ''' </summary>
        Private idInvoiceField As String
        
        Private idSdiField As System.Nullable(Of Long)
        
        Private filenameInvoiceField As String
        
        ''' <summary>
        ''' Nullable enumeration of type StatoArchiviazione; Nothing and each defined member are
        ''' distinct values on the wire.
        ''' </summary>
        Private statusLegalStorageField As System.Nullable(Of StatoArchiviazione)
        
        Private dataFullOutcomesField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdInvoice() As String
            Get
                Return Me.idInvoiceField
            End Get
            Set
                Me.idInvoiceField = value
                Me.RaisePropertyChanged("IdInvoice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property IdSdi() As System.Nullable(Of Long)
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                ' The same assignment-always-notifies behaviour as the IdSdi property of
                ' ElectronicInvoiceFilterPdf, which is a separate property with its own field.
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property FilenameInvoice() As String
            Get
                Return Me.filenameInvoiceField
            End Get
            Set
                Me.filenameInvoiceField = value
                Me.RaisePropertyChanged("FilenameInvoice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property StatusLegalStorage() As System.Nullable(Of StatoArchiviazione)
            Get
                Return Me.statusLegalStorageField
            End Get
            Set
                Me.statusLegalStorageField = value
                Me.RaisePropertyChanged("StatusLegalStorage")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property DataFullOutcomes() As Boolean
            Get
                Return Me.dataFullOutcomesField
            End Get
            Set
                Me.dataFullOutcomesField = value
                Me.RaisePropertyChanged("DataFullOutcomes")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceLogFilter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Log filter with optional IdSdi and date bounds, sent as xsi:nil when Nothing, and three
        ''' strings, omitted when Nothing; Order 0 to 5 fixes their element sequence.
        ''' </summary>
        Private idSdiField As System.Nullable(Of Long)
        
        Private filenameField As String
        
        Private serviceField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' Serialized as an xs:dateTime value when set. This class never compares DateStart with
        ''' DateEnd, so a start later than the end is sent as given.
        ''' </summary>
        Private dateStartField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Either bound can be Nothing independently, so a filter may carry only a start, only an
        ''' end, both or neither.
        ''' </summary>
        Private dateEndField As System.Nullable(Of Date)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property IdSdi() As System.Nullable(Of Long)
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Service() As String
            Get
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
                Me.RaisePropertyChanged("Service")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
                Me.RaisePropertyChanged("Message")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property DateStart() As System.Nullable(Of Date)
            Get
                Return Me.dateStartField
            End Get
            Set
                Me.dateStartField = value
                Me.RaisePropertyChanged("DateStart")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property DateEnd() As System.Nullable(Of Date)
            Get
                Return Me.dateEndField
            End Get
            Set
                Me.dateEndField = value
                Me.RaisePropertyChanged("DateEnd")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class RangeCondition
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every member here is optional on the wire. The byte-array field is omitted when Nothing,
        ''' and the three nullable fields are written as xsi:nil when Nothing.
        ''' </summary>
        Private exclusiveStartkeyField() As Byte
        
        ''' <summary>
        ''' No range is enforced, so zero or a negative number is serialized exactly as set; Nothing
        ''' is sent as xsi:nil rather than as any number.
        ''' </summary>
        Private pageSizeField As System.Nullable(Of Integer)
        
        Private scanIndexForwardField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Like PageSize, an unchecked Nullable(Of Integer), so the setter accepts and sends any
        ''' Integer value including zero and negatives.
        ''' </summary>
        Private maxExecutionSecondsField As System.Nullable(Of Integer)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=0)>  _
        Public Property ExclusiveStartkey() As Byte()
            Get
                ' Returns the stored array reference itself, so a caller modifying the returned
                ' array changes this object's state without raising PropertyChanged.
                Return Me.exclusiveStartkeyField
            End Get
            Set
                Me.exclusiveStartkeyField = value
                ' The bytes travel base64-encoded as with Content in
                ' UploadElectronicInvoiceFileRequest; this class only stores and forwards them and
                ' never inspects their contents.
                Me.RaisePropertyChanged("ExclusiveStartkey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property PageSize() As System.Nullable(Of Integer)
            Get
                Return Me.pageSizeField
            End Get
            Set
                Me.pageSizeField = value
                Me.RaisePropertyChanged("PageSize")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property ScanIndexForward() As System.Nullable(Of Boolean)
            Get
                Return Me.scanIndexForwardField
            End Get
            Set
                Me.scanIndexForwardField = value
                Me.RaisePropertyChanged("ScanIndexForward")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property MaxExecutionSeconds() As System.Nullable(Of Integer)
            Get
                Return Me.maxExecutionSecondsField
            End Get
            Set
                Me.maxExecutionSecondsField = value
                Me.RaisePropertyChanged("MaxExecutionSeconds")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                ' Handlers run synchronously on the thread that called the setter, so a slow or
                ' throwing handler delays or aborts the assignment's caller after the field has
                ' already been updated.
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
