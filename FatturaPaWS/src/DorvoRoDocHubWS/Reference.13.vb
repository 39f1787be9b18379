Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     Global.System.SerializableAttribute()>  _
    Public Class ServicePackageConsumption
        Inherits ServicePackageBase
        
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     Global.System.SerializableAttribute()>  _
    Public Class ServicePackageInfo
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Id is a plain Long, so it defaults to 0 and is always written. After reading, a document
        ''' that lacked the element looks the same as one that sent 0.
        ''' </summary>
        Private idField As Long
        
        ''' <summary>
        ''' With IsNullable, ActivationDate and ExpirationDate are written as an empty element
        ''' marked xsi:nil="true" when Nothing, instead of being left out. Such an element reads
        ''' back as Nothing, so "no date" survives a round trip.
        ''' </summary>
        Private activationDateField As System.Nullable(Of Date)
        
        Private expirationDateField As System.Nullable(Of Date)
        
        Private creditSharingField As CreditSharing
        
        ''' <summary>
        ''' Package, Variation, Overrun, SizeOverrun and Underrun all hold ServicePackageConsumption
        ''' items and differ only in their wrapper element. XmlArray writes each one as a wrapper
        ''' named after the property, holding one ServicePackageConsumption element per item. It
        ''' leaves the wrapper out when the array is Nothing and writes it empty for a zero-length
        ''' array.
        ''' </summary>
        Private packageField() As ServicePackageConsumption
        
        Private variationField() As ServicePackageConsumption
        
        Private overrunField() As ServicePackageConsumption
        
        Private sizeOverrunField() As ServicePackageConsumption
        
        Private underrunField() As ServicePackageConsumption
        
        ''' <summary>
        ''' Parameters follows the same wrapper layout as the consumption arrays, with each item
        ''' element named after ServicePackageParameters.
        ''' </summary>
        Private parametersField() As ServicePackageParameters
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                ' The event is raised only after the store, so a handler that reads Id back gets
                ' the new value. There is no equality check, so assigning the current value again
                ' still notifies.
                Me.RaisePropertyChanged("Id")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property ActivationDate() As System.Nullable(Of Date)
            Get
                Return Me.activationDateField
            End Get
            Set
                Me.activationDateField = value
                ' As in every setter here, the string passed must match the property name exactly.
                ' If the property is renamed and the string is not, listeners filtering by name
                ' stop reacting.
                Me.RaisePropertyChanged("ActivationDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property ExpirationDate() As System.Nullable(Of Date)
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
                Me.RaisePropertyChanged("ExpirationDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property CreditSharing() As CreditSharing
            Get
                Return Me.creditSharingField
            End Get
            Set
                Me.creditSharingField = value
                Me.RaisePropertyChanged("CreditSharing")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=4)>  _
        Public Property Package() As ServicePackageConsumption()
            Get
                ' The getter hands out the stored array itself rather than a copy. A caller that
                ' changes an element in place alters this object's data without any
                ' PropertyChanged event; only assigning a whole array through the setter notifies.
                Return Me.packageField
            End Get
            Set
                Me.packageField = value
                Me.RaisePropertyChanged("Package")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=5)>  _
        Public Property Variation() As ServicePackageConsumption()
            Get
                Return Me.variationField
            End Get
            Set
                ' The setter keeps the caller's array reference. Later edits the caller makes to
                ' that array show up here as well, again with no notification.
                Me.variationField = value
                Me.RaisePropertyChanged("Variation")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=6)>  _
        Public Property Overrun() As ServicePackageConsumption()
            Get
                Return Me.overrunField
            End Get
            Set
                Me.overrunField = value
                Me.RaisePropertyChanged("Overrun")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=7)>  _
        Public Property SizeOverrun() As ServicePackageConsumption()
            Get
                Return Me.sizeOverrunField
            End Get
            Set
                Me.sizeOverrunField = value
                ' Order values 4 to 8 make XmlSerializer write the wrappers as Package, Variation,
                ' Overrun, SizeOverrun, Underrun, followed by Parameters at 9. Changing an Order
                ' value changes the element sequence on the wire.
                Me.RaisePropertyChanged("SizeOverrun")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=8)>  _
        Public Property Underrun() As ServicePackageConsumption()
            Get
                Return Me.underrunField
            End Get
            Set
                Me.underrunField = value
                Me.RaisePropertyChanged("Underrun")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=9)>  _
        Public Property Parameters() As ServicePackageParameters()
            Get
                Return Me.parametersField
            End Get
            Set
                Me.parametersField = value
                Me.RaisePropertyChanged("Parameters")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly. The Implements clause is what lets binding code
        ''' that only knows INotifyPropertyChanged subscribe.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means that if another thread removes the
            ' last handler between the test and the call, the local still holds the list as it
            ' was, so the call cannot hit Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Is binds tighter than Not, so this reads as Not (propertyChanged Is Nothing). The
            ' body runs only when at least one handler is attached.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that called the setter, each receiving
                ' this instance and a fresh PropertyChangedEventArgs. If a handler throws, the
                ' exception leaves the setter, but the field has already been updated.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmailBlackListResponse)),  _
     Global.System.SerializableAttribute()>  _
    Public Class EmailBlackList
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Email has no IsNullable, so Nothing drops the element entirely, while an empty string
        ''' writes an empty element. On reading, a missing element leaves Nothing and an empty one
        ''' gives an empty string.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' CodeError, Message and Description are independent strings. Nothing in this class sets
        ''' one from another or requires any of them to be present.
        ''' </summary>
        Private codeErrorField As String
        
        Private messageField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' BlackListType must be a value type to sit inside Nullable. Because of IsNullable, a Type
        ''' of Nothing is sent as an xsi:nil element rather than omitted.
        ''' </summary>
        Private typeField As System.Nullable(Of BlackListType)
        
        Private dateField As System.Nullable(Of Date)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("Email")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property CodeError() As String
            Get
                Return Me.codeErrorField
            End Get
            Set
                Me.codeErrorField = value
                Me.RaisePropertyChanged("CodeError")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property Type() As System.Nullable(Of BlackListType)
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("Type")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property [Date]() As System.Nullable(Of Date)
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
                ' The property is bracketed as [Date] because Date is a Visual Basic keyword. The
                ' XML element name and the notification string are both plain "Date", and
                ' listeners must match that.
                Me.RaisePropertyChanged("Date")
            End Set
        End Property
        
        ''' <summary>
        ''' EmailBlackListResponse declares no event of its own. Subscribers attach to this one, and
        ''' it also carries the subclass's BlackList notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected rather than Private because Visual Basic allows RaiseEvent only inside
        ''' the declaring class. EmailBlackListResponse has no other way to fire this event for its
        ''' own property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' The same snapshot-and-test pattern used in ServicePackageInfo; with no subscribers
            ' the call is skipped and the setter simply returns.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     Global.System.SerializableAttribute()>  _
    Public Class EmailBlackListResponse
        Inherits EmailBlackList
        
        ''' <summary>
        ''' A Nullable Boolean gives three states: True, False, and Nothing, which is written as
        ''' xsi:nil. A reader can therefore tell "not reported" apart from False. Order restarts at
        ''' 0 here because XmlSerializer writes all six inherited EmailBlackList elements first,
        ''' then BlackList.
        ''' </summary>
        Private blackListField As System.Nullable(Of Boolean)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property BlackList() As System.Nullable(Of Boolean)
            Get
                Return Me.blackListField
            End Get
            Set
                Me.blackListField = value
                ' This notifies through the inherited helper, so a handler subscribed to an
                ' EmailBlackListResponse hears "BlackList" on the same event that carries the
                ' base-class property names.
                Me.RaisePropertyChanged("BlackList")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     Global.System.SerializableAttribute()>  _
    Public Class ElectronicInvoiceResponseFile
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private typeField As TipoFile
        
        Private filenameField As String
        
        ''' <summary>
        ''' With DataType base64Binary, Content is written as base64 text and decoded back into
        ''' bytes on read. Every 3 bytes become 4 characters, so a 3000-byte file becomes 4000
        ''' characters of XML. Nothing omits the element.
        ''' </summary>
        Private contentField() As Byte
        
        Private descriptionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Type() As TipoFile
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("Type")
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=2)>  _
        Public Property Content() As Byte()
            Get
                ' Like the arrays in ServicePackageInfo, the byte array is returned by reference.
                ' Overwriting bytes in place changes the stored content without raising
                ' PropertyChanged.
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
                ' Replacing Content raises a single notification for the whole array; there is no
                ' per-byte or per-range change signal.
                Me.RaisePropertyChanged("Content")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handler snapshot as in the other classes; each of the four setters above funnels
            ' through this one method.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     Global.System.SerializableAttribute()>  _
    Public Class AttachmentsResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' InvoiceType, IdSdi and BodyNumber each use Nullable with IsNullable. Any of them can be
        ''' absent on its own and is written as xsi:nil. TipoFattura must be a value type to fit in
        ''' Nullable.
        ''' </summary>
        Private invoiceTypeField As System.Nullable(Of TipoFattura)
        
        Private idSdiField As System.Nullable(Of Long)
        
        Private bodyNumberField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' KeyS3, FileName and FileDescription carry no IsNullable, so a Nothing value removes the
        ''' element rather than marking it nil.
        ''' </summary>
        Private keyS3Field As String
        
        Private fileNameField As String
        
        Private fileDescriptionField As String
        
        Private uploadDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' StatusLegalStorage is a plain Integer, unlike the nullable numbers above, so it is
        ''' always written. It reads as 0 both when the sender wrote 0 and when the element was
        ''' missing.
        ''' </summary>
        Private statusLegalStorageField As Integer
        
        Private idDocumentField As String
        
        ''' <summary>
        ''' IdPdV and IdRdV are plain strings, so Nothing drops their elements. Their companion
        ''' dates DatePdV and DateRdV use IsNullable, so Nothing writes xsi:nil instead. Code
        ''' reading the XML must handle both forms of absence for what looks like one pair of
        ''' values.
        ''' </summary>
        Private idPdVField As String
        
        Private datePdVField As System.Nullable(Of Date)
        
        Private idRdVField As String
        
        Private dateRdVField As System.Nullable(Of Date)
        
        Private datePdAField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' AttachmentKbSize is a non-nullable Long at Order 14. It is always written, as the last
        ''' element of each record, with 0 when never set.
        ''' </summary>
        Private attachmentKbSizeField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property InvoiceType() As System.Nullable(Of TipoFattura)
            Get
                Return Me.invoiceTypeField
            End Get
            Set
                Me.invoiceTypeField = value
                ' Each of the fifteen setters in this class follows the same store-then-notify
                ' pattern, with no range or format check on any value.
                Me.RaisePropertyChanged("InvoiceType")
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
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property BodyNumber() As System.Nullable(Of Integer)
            Get
                Return Me.bodyNumberField
            End Get
            Set
                Me.bodyNumberField = value
                Me.RaisePropertyChanged("BodyNumber")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property KeyS3() As String
            Get
                Return Me.keyS3Field
            End Get
            Set
                Me.keyS3Field = value
                Me.RaisePropertyChanged("KeyS3")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property FileDescription() As String
            Get
                Return Me.fileDescriptionField
            End Get
            Set
                Me.fileDescriptionField = value
                Me.RaisePropertyChanged("FileDescription")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property UploadDate() As System.Nullable(Of Date)
            Get
                Return Me.uploadDateField
            End Get
            Set
                Me.uploadDateField = value
                Me.RaisePropertyChanged("UploadDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property StatusLegalStorage() As Integer
            Get
                Return Me.statusLegalStorageField
            End Get
            Set
                Me.statusLegalStorageField = value
                Me.RaisePropertyChanged("StatusLegalStorage")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property IdDocument() As String
            Get
                Return Me.idDocumentField
            End Get
            Set
                Me.idDocumentField = value
                Me.RaisePropertyChanged("IdDocument")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property IdPdV() As String
            Get
                Return Me.idPdVField
            End Get
            Set
                Me.idPdVField = value
                Me.RaisePropertyChanged("IdPdV")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property DatePdV() As System.Nullable(Of Date)
            Get
                Return Me.datePdVField
            End Get
            Set
                Me.datePdVField = value
                Me.RaisePropertyChanged("DatePdV")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property IdRdV() As String
            Get
                Return Me.idRdVField
            End Get
            Set
                Me.idRdVField = value
                Me.RaisePropertyChanged("IdRdV")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property DateRdV() As System.Nullable(Of Date)
            Get
                Return Me.dateRdVField
            End Get
            Set
                Me.dateRdVField = value
                Me.RaisePropertyChanged("DateRdV")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property DatePdA() As System.Nullable(Of Date)
            Get
                Return Me.datePdAField
            End Get
            Set
                Me.datePdAField = value
                Me.RaisePropertyChanged("DatePdA")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property AttachmentKbSize() As Long
            Get
                Return Me.attachmentKbSizeField
            End Get
            Set
                Me.attachmentKbSizeField = value
                Me.RaisePropertyChanged("AttachmentKbSize")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Same null test on the snapshot; only assignments made after a handler is attached
            ' produce events.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoicesLegalStorageStatusResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoicesLegalStoragePdVResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GenericStandardResponseOfListOfGetServiceDeactivationStatusResponseItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GenericStandardResponseOfListOfLegalStorageCounters)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StandardInfoResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LegalStorageRequestPddResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GenericStandardResponseOfInt64)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GenericStandardResponseOfListOfServizioConservazioneParams)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoiceLegalStorageStatusResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ImportElectronicInvoiceCompleteResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ImportElectronicInvoiceCompleteResponseItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetImportElectronicInvoiceStartProcessResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ImportElectronicInvoiceResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetImportElectronicInvoiceFilesInfoResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetImportElectronicInvoiceArchivesInfoResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetImportElectronicInvoiceLimitsResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetImportElectronicInvoiceUploadResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetCreditRankReportPurchaseResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCreditRankReportDownloadResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCreditRankReportInfoResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCreditRankServiceInfoResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoiceStateCountersResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoiceCounterAnomaliesResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoiceCountersResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RecipientCodeChecklistsResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FolderS3StorageReplicaResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CodiciUfficioResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FirmatarioResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TemplateViewerResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FileResponseInvoiceEmail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoiceEmailResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoicePdfResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoiceOutcomeResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoiceLogResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FileResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TemplateResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoiceResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoicePagedResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthorizationResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetServicePackageInfoResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GenericStandardResponseOfEmailBlackListResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GenericStandardResponseOfElectronicInvoiceResponseFile)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GenericStandardResponseOfListOfAttachmentsResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConfigurationAccountingNotesResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GenericStandardResponseOfBoolean)),  _
     Global.System.SerializableAttribute()>  _
    Public Class StandardResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The XmlInclude list on this class names the derived responses, so a member typed as
        ''' StandardResponse can carry any of them, and the serializer marks which one with
        ''' xsi:type. A new subclass left off the list cannot be serialized through a base-typed
        ''' member.
        ''' </summary>
        Private resultCodeField As ResultCode
        
        ''' <summary>
        ''' ResultMessage has no IsNullable, so a Nothing message is omitted, while ResultCode is
        ''' written by every response.
        ''' </summary>
        Private resultMessageField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ResultCode() As ResultCode
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
                ' ResultCode and ResultMessage sit at Order 0 and 1 of the base, so they come
                ' before the fields of every derived response in the written XML.
                Me.RaisePropertyChanged("ResultCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ResultMessage() As String
            Get
                Return Me.resultMessageField
            End Get
            Set
                Me.resultMessageField = value
                Me.RaisePropertyChanged("ResultMessage")
            End Set
        End Property
        
        ''' <summary>
        ''' This single event serves every class derived from StandardResponse; none of the
        ''' subclasses in this namespace declares its own.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that the derived responses can notify: each of their setters calls this
        ''' helper, because Visual Basic permits RaiseEvent only in the class that declares the
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     Global.System.SerializableAttribute()>  _
    Public Class ElectronicInvoicesLegalStorageStatusResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' For this subclass the full element sequence is ResultCode, ResultMessage, RefreshRdV,
        ''' RefreshPdA. Both added values are nullable and are sent as xsi:nil when Nothing.
        ''' </summary>
        Private refreshRdVField As System.Nullable(Of Integer)
        
        Private refreshPdAField As System.Nullable(Of Integer)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property RefreshRdV() As System.Nullable(Of Integer)
            Get
                Return Me.refreshRdVField
            End Get
            Set
                Me.refreshRdVField = value
                ' Notifies through the inherited StandardResponse helper, as every setter in the
                ' derived response classes does.
                Me.RaisePropertyChanged("RefreshRdV")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property RefreshPdA() As System.Nullable(Of Integer)
            Get
                Return Me.refreshPdAField
            End Get
            Set
                Me.refreshPdAField = value
                Me.RaisePropertyChanged("RefreshPdA")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     Global.System.SerializableAttribute()>  _
    Public Class ElectronicInvoicesLegalStoragePdVResponse
        Inherits StandardResponse
        
        ''' <summary>
        ''' Docs and DocsToProcess are independent nullable counts. Nothing here computes either one
        ''' from the other or from the length of IdsPdV, and nothing keeps them consistent.
        ''' </summary>
        Private docsField As System.Nullable(Of Integer)
        
        Private docsToProcessField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' IdsPdV is written as an IdsPdV wrapper holding one string element per entry. It is
        ''' omitted when the array is Nothing and written empty when the array has no entries.
        ''' </summary>
        Private idsPdVField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Docs() As System.Nullable(Of Integer)
            Get
                Return Me.docsField
            End Get
            Set
                Me.docsField = value
                Me.RaisePropertyChanged("Docs")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property DocsToProcess() As System.Nullable(Of Integer)
            Get
                Return Me.docsToProcessField
            End Get
            Set
                Me.docsToProcessField = value
                Me.RaisePropertyChanged("DocsToProcess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
        Public Property IdsPdV() As String()
            Get
                ' Returns the stored array reference, so in-place edits to entries bypass
                ' notification.
                Return Me.idsPdVField
            End Get
            Set
                Me.idsPdVField = value
                Me.RaisePropertyChanged("IdsPdV")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     Global.System.SerializableAttribute()>  _
    Public Class GenericStandardResponseOfListOfGetServiceDeactivationStatusResponseItem
        Inherits StandardResponse
        
        ''' <summary>
        ''' Data holds the result items and is written after ResultCode and ResultMessage, as a Data
        ''' wrapper with one GetServiceDeactivationStatusResponseItem element per item.
        ''' </summary>
        Private dataField() As GetServiceDeactivationStatusResponseItem
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Data() As GetServiceDeactivationStatusResponseItem()
            Get
                ' The getter returns the array as stored; Nothing is returned when the response
                ' carried no Data wrapper.
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                ' Replacing Data raises one "Data" notification for the whole array; adding or
                ' changing items inside it raises none.
                Me.RaisePropertyChanged("Data")
            End Set
        End Property
    End Class
    
End Namespace
