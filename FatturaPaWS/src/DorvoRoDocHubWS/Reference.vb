Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceLegalStorageStatusFilter
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A plain Long has no null state, so a filter whose IdSdi was never set still serializes
        ''' the element, with the value 0.
        ''' </summary>
        Private idSdiField As Long
        
        ''' <summary>
        ''' Nullable so the filter can leave the document type open. Together with IsNullable:=true
        ''' below, Nothing is written as an element marked xsi:nil="true" rather than being left
        ''' out.
        ''' </summary>
        Private typeDocumentField As Global.System.Nullable(Of TipoDocumento)
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdSdi() As Long
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                ' Raised after the store on every assignment, even when the new value equals the
                ' old one, so listeners must tolerate repeated notifications.
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property TypeDocument() As Global.System.Nullable(Of TipoDocumento)
            Get
                Return Me.typeDocumentField
            End Get
            Set
                Me.typeDocumentField = value
                Me.RaisePropertyChanged("TypeDocument")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets binding code observe edits through INotifyPropertyChanged; nothing in the class
        ''' subscribes to it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Visual Basic's RaiseEvent does nothing when no handler is attached, so setters can
            ' call this unconditionally. The name is passed as a string literal, so renaming a
            ' property requires changing the literal in its setter as well.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry in ImportElectronicInvoiceCompleteParam.Items. It carries the SDI id and date, the
    ''' invoice bytes, a file name, and an S3 key and bucket pair, all serialized in the Order
    ''' sequence 0 through 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ImportElectronicInvoiceCompleteParamItem
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nullable and marked IsNullable:=true, so an unknown id is sent as an explicit nil
        ''' element rather than as 0.
        ''' </summary>
        Private invoiceSdiIdField As Global.System.Nullable(Of Long)
        
        Private invoiceSdiDateField As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' The setter keeps the caller's array reference and does not copy it, so changing the
        ''' array after assignment changes what gets serialized.
        ''' </summary>
        Private invoiceDataField() As Byte
        
        Private fileNameField As String
        
        Private s3KeyField As String
        
        Private s3BucketField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property InvoiceSdiId() As Global.System.Nullable(Of Long)
            Get
                Return Me.invoiceSdiIdField
            End Get
            Set
                Me.invoiceSdiIdField = value
                Me.RaisePropertyChanged("InvoiceSdiId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property InvoiceSdiDate() As Global.System.Nullable(Of Date)
            Get
                Return Me.invoiceSdiDateField
            End Get
            Set
                Me.invoiceSdiDateField = value
                Me.RaisePropertyChanged("InvoiceSdiDate")
            End Set
        End Property
        
        ''' <summary>
        ''' base64Binary encodes every 3 bytes as 4 characters and pads a final partial group up to
        ''' 4. For example, a 300-byte invoice becomes 400 characters and a 301-byte invoice becomes
        ''' 404. A Nothing array leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=2)>  _
        Public Property InvoiceData() As Byte()
            Get
                Return Me.invoiceDataField
            End Get
            Set
                Me.invoiceDataField = value
                Me.RaisePropertyChanged("InvoiceData")
            End Set
        End Property
        
        ''' <summary>
        ''' A string without IsNullable is omitted from the output when it is Nothing. An empty
        ''' string, by contrast, writes an empty element, so the receiver can tell the two cases
        ''' apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
                Me.RaisePropertyChanged("FileName")
            End Set
        End Property
        
        ''' <summary>
        ''' S3Key and S3Bucket are independent strings. Nothing here requires them to be set
        ''' together or checks them against InvoiceData.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property S3Key() As String
            Get
                Return Me.s3KeyField
            End Get
            Set
                Me.s3KeyField = value
                Me.RaisePropertyChanged("S3Key")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property S3Bucket() As String
            Get
                Return Me.s3BucketField
            End Get
            Set
                Me.s3BucketField = value
                Me.RaisePropertyChanged("S3Bucket")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Batch parameter in which one Operation and one CustomerCode are sent once, alongside an
    ''' array of invoice items, rather than repeated per item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ImportElectronicInvoiceCompleteParam
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private operationField As ImportElectronicInvoiceCompleteOperation
        
        Private customerCodeField As String
        
        ''' <summary>
        ''' The array reference is stored as given, so an entry added or replaced in the caller's
        ''' array afterwards is included when the object is serialized.
        ''' </summary>
        Private itemsField() As ImportElectronicInvoiceCompleteParamItem
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Operation() As ImportElectronicInvoiceCompleteOperation
            Get
                Return Me.operationField
            End Get
            Set
                Me.operationField = value
                Me.RaisePropertyChanged("Operation")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property CustomerCode() As String
            Get
                Return Me.customerCodeField
            End Get
            Set
                Me.customerCodeField = value
                Me.RaisePropertyChanged("CustomerCode")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray writes an Items wrapper with one child element per entry, in array order; two
        ''' items give a wrapper holding two children. A Nothing array omits the wrapper, while a
        ''' zero-length array writes an empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
        Public Property Items() As ImportElectronicInvoiceCompleteParamItem()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
                Me.RaisePropertyChanged("Items")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Addresses a record by its string RecordId and supplies SdiDate and SdiId. Both are Nullable,
    ''' so a request can carry either one, both or neither.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SetImportElectronicInvoiceFileInfoRequest
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private recordIdField As String
        
        Private sdiDateField As Global.System.Nullable(Of Date)
        
        Private sdiIdField As Global.System.Nullable(Of Long)
        
        ''' <summary>
        ''' RecordId is an ordinary string with no IsNullable, so leaving it Nothing drops the
        ''' element and the request goes out without a record reference.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property RecordId() As String
            Get
                Return Me.recordIdField
            End Get
            Set
                Me.recordIdField = value
                Me.RaisePropertyChanged("RecordId")
            End Set
        End Property
        
        ''' <summary>
        ''' Here the date comes before the id (Order 1 then 2), the reverse of
        ''' ImportElectronicInvoiceCompleteParamItem. Reordering either class changes its element
        ''' sequence on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property SdiDate() As Global.System.Nullable(Of Date)
            Get
                Return Me.sdiDateField
            End Get
            Set
                Me.sdiDateField = value
                Me.RaisePropertyChanged("SdiDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property SdiId() As Global.System.Nullable(Of Long)
            Get
                Return Me.sdiIdField
            End Get
            Set
                Me.sdiIdField = value
                Me.RaisePropertyChanged("SdiId")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Identifies a record by RecordId and carries a single Boolean flag for the delete request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SetImportElectronicInvoiceFileDeleteRequest
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private recordIdField As String
        
        ''' <summary>
        ''' A plain Boolean is always serialized, so a newly created request sends false unless the
        ''' flag is set explicitly.
        ''' </summary>
        Private deleteCurrentImportField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property RecordId() As String
            Get
                Return Me.recordIdField
            End Get
            Set
                Me.recordIdField = value
                Me.RaisePropertyChanged("RecordId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property DeleteCurrentImport() As Boolean
            Get
                Return Me.deleteCurrentImportField
            End Get
            Set
                Me.deleteCurrentImportField = value
                Me.RaisePropertyChanged("DeleteCurrentImport")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Query for file records, combining a history flag, a Status list, SdiId, two partial-name
    ''' strings, an SDI date range and paging fields. The filters are not checked against each other
    ''' here; for example, an SdiDateFrom later than SdiDateTo is sent unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetImportElectronicInvoiceFilesInfoRequest
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private getAllHistoryField As Boolean
        
        ''' <summary>
        ''' The array is stored by reference like the other array fields, so the list the caller
        ''' passed is what gets serialized.
        ''' </summary>
        Private statusField() As InvoiceFileStatus
        
        Private sdiIdField As Global.System.Nullable(Of Long)
        
        Private partialFileNameField As String
        
        Private partialArchiveNameField As String
        
        Private sdiDateFromField As Global.System.Nullable(Of Date)
        
        Private sdiDateToField As Global.System.Nullable(Of Date)
        
        Private paginationTokenField() As Byte
        
        Private pageSizeField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property GetAllHistory() As Boolean
            Get
                Return Me.getAllHistoryField
            End Get
            Set
                Me.getAllHistoryField = value
                Me.RaisePropertyChanged("GetAllHistory")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing omits the Status wrapper entirely, while an empty array sends an empty wrapper.
        ''' Callers that build filters should choose between the two deliberately, because the
        ''' messages differ.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property Status() As InvoiceFileStatus()
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        ''' <summary>
        ''' Nil-capable like the other Nullable ids, so an unset SdiId appears as xsi:nil="true"
        ''' rather than being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property SdiId() As Global.System.Nullable(Of Long)
            Get
                Return Me.sdiIdField
            End Get
            Set
                Me.sdiIdField = value
                Me.RaisePropertyChanged("SdiId")
            End Set
        End Property
        
        ''' <summary>
        ''' The partial-name strings are sent verbatim. Nothing here trims them or applies any
        ''' matching rule; a Nothing value omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property PartialFileName() As String
            Get
                Return Me.partialFileNameField
            End Get
            Set
                Me.partialFileNameField = value
                Me.RaisePropertyChanged("PartialFileName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property PartialArchiveName() As String
            Get
                Return Me.partialArchiveNameField
            End Get
            Set
                Me.partialArchiveNameField = value
                Me.RaisePropertyChanged("PartialArchiveName")
            End Set
        End Property
        
        ''' <summary>
        ''' Each bound of the range is independent. Setting only SdiDateFrom sends SdiDateTo as a
        ''' nil element, not as a default date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property SdiDateFrom() As Global.System.Nullable(Of Date)
            Get
                Return Me.sdiDateFromField
            End Get
            Set
                Me.sdiDateFromField = value
                Me.RaisePropertyChanged("SdiDateFrom")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property SdiDateTo() As Global.System.Nullable(Of Date)
            Get
                Return Me.sdiDateToField
            End Get
            Set
                Me.sdiDateToField = value
                Me.RaisePropertyChanged("SdiDateTo")
            End Set
        End Property
        
        ''' <summary>
        ''' Treated as opaque bytes with no structure inside this class. It is base64-encoded like
        ''' the other byte fields, so a 16-byte token becomes 24 characters, and a Nothing token
        ''' omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=7)>  _
        Public Property PaginationToken() As Byte()
            Get
                Return Me.paginationTokenField
            End Get
            Set
                Me.paginationTokenField = value
                Me.RaisePropertyChanged("PaginationToken")
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Integer is always serialized. An untouched request sends 0, and no range is
        ''' enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property PageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set
                Me.pageSizeField = value
                Me.RaisePropertyChanged("PageSize")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries only the history flag, serialized as a single Boolean element that defaults to
    ''' false.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetImportElectronicInvoiceArchivesInfoRequest
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private getAllHistoryField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property GetAllHistory() As Boolean
            Get
                Return Me.getAllHistoryField
            End Get
            Set
                Me.getAllHistoryField = value
                Me.RaisePropertyChanged("GetAllHistory")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one part of an upload: PartNumber and TotalParts position the Chunk bytes,
    ''' FileName names the file, LastResponse holds a further byte payload, and UploadFileOperation
    ''' selects the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SetImportElectronicInvoiceUploadRequest
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nullable with IsNullable:=true, so an unset part number is sent as nil. No check here
        ''' keeps PartNumber within TotalParts.
        ''' </summary>
        Private partNumberField As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Sent independently of PartNumber; nothing here ties the two values or checks them
        ''' against the number of chunks actually sent.
        ''' </summary>
        Private totalPartsField As Global.System.Nullable(Of Integer)
        
        Private chunkField() As Byte
        
        Private fileNameField As String
        
        Private lastResponseField() As Byte
        
        Private uploadFileOperationField As Global.System.Nullable(Of UploadFileOperation)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property PartNumber() As Global.System.Nullable(Of Integer)
            Get
                Return Me.partNumberField
            End Get
            Set
                Me.partNumberField = value
                Me.RaisePropertyChanged("PartNumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property TotalParts() As Global.System.Nullable(Of Integer)
            Get
                Return Me.totalPartsField
            End Get
            Set
                Me.totalPartsField = value
                Me.RaisePropertyChanged("TotalParts")
            End Set
        End Property
        
        ''' <summary>
        ''' The chunk grows by about a third once base64-encoded. A 1,048,576-byte chunk has 349,526
        ''' three-byte groups, the last one partial, and therefore becomes 1,398,104 characters of
        ''' element text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=2)>  _
        Public Property Chunk() As Byte()
            Get
                Return Me.chunkField
            End Get
            Set
                Me.chunkField = value
                Me.RaisePropertyChanged("Chunk")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
                Me.RaisePropertyChanged("FileName")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized with the same base64 rules as Chunk and carried without interpretation in
        ''' this class; a Nothing array omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=4)>  _
        Public Property LastResponse() As Byte()
            Get
                Return Me.lastResponseField
            End Get
            Set
                Me.lastResponseField = value
                Me.RaisePropertyChanged("LastResponse")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable and marked IsNullable:=true, so an upload request that does not choose an
        ''' operation still sends the element, as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property UploadFileOperation() As Global.System.Nullable(Of UploadFileOperation)
            Get
                Return Me.uploadFileOperationField
            End Get
            Set
                Me.uploadFileOperationField = value
                Me.RaisePropertyChanged("UploadFileOperation")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
