' Defines the data types that an invoice web service reads and writes as XML. They cover the
' legal-storage status of one invoice, the result for each file of a complete import, per-file
' import information with nested associated files, per-archive and per-import-group results, and
' archive size limits. Each class keeps private fields behind public properties. Attributes on
' those properties set the element order and nil handling that XmlSerializer uses under the
' namespace named on each type. Every setter stores the value and then raises PropertyChanged with
' the property's name. The group item holds an array of archive items, and the info item holds an
' array of its own type, so a response can nest to any depth.
Option Strict On
Option Explicit On


Namespace DorvoRoDocHubWS
    
    ''' <summary>
    ''' Holds the storage status of one invoice. XmlType puts the serialized element in the
    ''' namespace given here, so a reader must match that namespace as well as the element names.
    ''' DebuggerStepThrough makes the debugger step over these accessors, so put a breakpoint inside
    ''' one to watch a value being set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceLegalStorageStatus
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String fields without IsNullable are left out of the XML when they hold Nothing. An
        ''' element that is absent on read leaves the field as Nothing.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' A non-nullable enum is always written, using the member name as text. An unset field
        ''' holds the enum's zero value, and that value is what goes out.
        ''' </summary>
        Private tipoDocumentoField As TipoDocumento
        
        ''' <summary>
        ''' Long is a value type, so IdSdi is written even when never assigned, and it then appears
        ''' as 0. A reader cannot tell "not set" from a real 0.
        ''' </summary>
        Private idSdiField As Long
        
        ''' <summary>
        ''' Nullable lets IdSdiEsito be genuinely absent. Together with IsNullable on its property,
        ''' Nothing is written as an element marked xsi:nil="true" rather than as 0.
        ''' </summary>
        Private idSdiEsitoField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' An unassigned Date holds Date.MinValue, which XmlSerializer writes as
        ''' 0001-01-01T00:00:00. If the element is missing on read, the field keeps that same
        ''' default.
        ''' </summary>
        Private dataSdiField As Date
        
        Private nomeFileField As String
        
        Private descrizioneField As String
        
        Private idPdVField As String
        
        ''' <summary>
        ''' The three nullable dates (PdV, RdV, PdA) can each be Nothing on its own. No code here
        ''' requires one to be set before another.
        ''' </summary>
        Private dataPdVField As System.Nullable(Of Date)
        
        Private idRdVField As String
        
        Private dataRdVField As System.Nullable(Of Date)
        
        Private dataPdAField As System.Nullable(Of Date)
        
        Private statoConservazioneField As StatoArchiviazione
        
        ''' <summary>
        ''' Order fixes the element's position: Id (0) is written before TipoDocumento (1), and so
        ''' on up to 12. Once any member of a class has an Order, XmlSerializer requires one on
        ''' every serialized member. Any new property therefore needs its own Order value, distinct
        ''' from the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                ' The string passed to RaisePropertyChanged must match the property name exactly.
                ' Bindings look properties up by that text, so a rename that leaves the literal
                ' unchanged silently stops updates.
                Me.RaisePropertyChanged("Id")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property TipoDocumento() As TipoDocumento
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
                ' The property has the same name as its type, TipoDocumento. Inside the class, the
                ' As clause still refers to the type.
                Me.RaisePropertyChanged("TipoDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property IdSdi() As Long
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        ''' <summary>
        ''' On write, a Nothing value becomes an empty element with xsi:nil="true". On read, such an
        ''' element sets the property back to Nothing, so the property round-trips without inventing
        ''' a value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property IdSdiEsito() As System.Nullable(Of Long)
            Get
                Return Me.idSdiEsitoField
            End Get
            Set
                Me.idSdiEsitoField = value
                Me.RaisePropertyChanged("IdSdiEsito")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the PdV, RdV and PdA dates, DataSdi is neither nullable nor marked IsNullable, so
        ''' it can never be omitted from or nil in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property DataSdi() As Date
            Get
                Return Me.dataSdiField
            End Get
            Set
                Me.dataSdiField = value
                Me.RaisePropertyChanged("DataSdi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property NomeFile() As String
            Get
                Return Me.nomeFileField
            End Get
            Set
                Me.nomeFileField = value
                Me.RaisePropertyChanged("NomeFile")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property Descrizione() As String
            Get
                Return Me.descrizioneField
            End Get
            Set
                Me.descrizioneField = value
                Me.RaisePropertyChanged("Descrizione")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property IdPdV() As String
            Get
                Return Me.idPdVField
            End Get
            Set
                Me.idPdVField = value
                Me.RaisePropertyChanged("IdPdV")
            End Set
        End Property
        
        ''' <summary>
        ''' An example of the nil handling: DataPdV left as Nothing is written as &lt;DataPdV
        ''' xsi:nil="true" /&gt;. After it is set, the element carries the date in XML dateTime
        ''' form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property DataPdV() As System.Nullable(Of Date)
            Get
                Return Me.dataPdVField
            End Get
            Set
                Me.dataPdVField = value
                Me.RaisePropertyChanged("DataPdV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property IdRdV() As String
            Get
                Return Me.idRdVField
            End Get
            Set
                Me.idRdVField = value
                Me.RaisePropertyChanged("IdRdV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property DataRdV() As System.Nullable(Of Date)
            Get
                Return Me.dataRdVField
            End Get
            Set
                Me.dataRdVField = value
                Me.RaisePropertyChanged("DataRdV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property DataPdA() As System.Nullable(Of Date)
            Get
                Return Me.dataPdAField
            End Get
            Set
                Me.dataPdAField = value
                Me.RaisePropertyChanged("DataPdA")
            End Set
        End Property
        
        ''' <summary>
        ''' When the enum is read, element text that matches no member of StatoArchiviazione makes
        ''' XmlSerializer throw InvalidOperationException. This fails the whole deserialization, not
        ''' just this field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property StatoConservazione() As StatoArchiviazione
            Get
                Return Me.statoConservazioneField
            End Get
            Set
                Me.statoConservazioneField = value
                Me.RaisePropertyChanged("StatoConservazione")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly. It is Nothing until the first handler subscribes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every property setter calls this after storing its field, so handlers always see the new
        ''' value. It runs on every assignment, including one that repeats the current value and
        ''' those XmlSerializer makes while reading. A freshly built instance has no handlers during
        ''' reading, so those assignments raise nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local means a handler removed on another thread between
            ' the check and the call cannot turn the invocation into a null dereference.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Not binds more loosely than Is, so this reads as Not (handler Is Nothing): the event
            ' fires only when at least one handler is attached.
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread. If one throws, the exception
                ' leaves the setter after the field has already changed.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the result for one file of a complete import: the file names involved, the invoice's
    ''' Sdi id and date, its file type, validation outcome, whether the invoice already existed, an
    ''' error code and whether it was imported. The same namespace, change notification and ordering
    ''' rules apply as in the storage-status class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ImportElectronicInvoiceCompleteItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Four file names are kept separately: the original one, the invoice, the partial invoice
        ''' and the outcome. Nothing here derives one from another, and any of them may be Nothing
        ''' and then left out of the XML.
        ''' </summary>
        Private originalFileNameField As String
        
        Private invoiceFileNameField As String
        
        Private partialInvoiceFileNameField As String
        
        Private outcomeFileNameField As String
        
        ''' <summary>
        ''' The Sdi id, Sdi date and file type are nullable. An item can therefore report a file
        ''' that was never identified without placing zero or MinValue in those elements.
        ''' </summary>
        Private invoiceSdiIdField As System.Nullable(Of Long)
        
        Private invoiceSdiDateField As System.Nullable(Of Date)
        
        Private fileTypeField As System.Nullable(Of FileType)
        
        ''' <summary>
        ''' The three Boolean flags default to False and are always written as true or false. An
        ''' item built but never filled in reads as invalid, not existing and not imported.
        ''' </summary>
        Private isValidFileField As Boolean
        
        Private validationErrorMessageField As String
        
        Private existsInvoiceField As Boolean
        
        ''' <summary>
        ''' ErrorCode is nullable and marked IsNullable, so an item with no error writes a nil
        ''' element instead of the enum's zero member.
        ''' </summary>
        Private errorCodeField As System.Nullable(Of ImportElectronicInvoiceCompleteErrorCode)
        
        Private isInvoiceImportedField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property OriginalFileName() As String
            Get
                Return Me.originalFileNameField
            End Get
            Set
                Me.originalFileNameField = value
                Me.RaisePropertyChanged("OriginalFileName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property InvoiceFileName() As String
            Get
                Return Me.invoiceFileNameField
            End Get
            Set
                Me.invoiceFileNameField = value
                Me.RaisePropertyChanged("InvoiceFileName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property PartialInvoiceFileName() As String
            Get
                Return Me.partialInvoiceFileNameField
            End Get
            Set
                Me.partialInvoiceFileNameField = value
                Me.RaisePropertyChanged("PartialInvoiceFileName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property OutcomeFileName() As String
            Get
                Return Me.outcomeFileNameField
            End Get
            Set
                Me.outcomeFileNameField = value
                Me.RaisePropertyChanged("OutcomeFileName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property InvoiceSdiId() As System.Nullable(Of Long)
            Get
                Return Me.invoiceSdiIdField
            End Get
            Set
                Me.invoiceSdiIdField = value
                Me.RaisePropertyChanged("InvoiceSdiId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property InvoiceSdiDate() As System.Nullable(Of Date)
            Get
                Return Me.invoiceSdiDateField
            End Get
            Set
                Me.invoiceSdiDateField = value
                Me.RaisePropertyChanged("InvoiceSdiDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property FileType() As System.Nullable(Of FileType)
            Get
                Return Me.fileTypeField
            End Get
            Set
                Me.fileTypeField = value
                Me.RaisePropertyChanged("FileType")
            End Set
        End Property
        
        ''' <summary>
        ''' IsValidFile and ValidationErrorMessage are stored independently. No code here clears the
        ''' message when the flag turns True, so the two must be kept consistent wherever they are
        ''' set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property IsValidFile() As Boolean
            Get
                Return Me.isValidFileField
            End Get
            Set
                Me.isValidFileField = value
                Me.RaisePropertyChanged("IsValidFile")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property ValidationErrorMessage() As String
            Get
                Return Me.validationErrorMessageField
            End Get
            Set
                Me.validationErrorMessageField = value
                Me.RaisePropertyChanged("ValidationErrorMessage")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property ExistsInvoice() As Boolean
            Get
                Return Me.existsInvoiceField
            End Get
            Set
                Me.existsInvoiceField = value
                Me.RaisePropertyChanged("ExistsInvoice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property ErrorCode() As System.Nullable(Of ImportElectronicInvoiceCompleteErrorCode)
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
                Me.RaisePropertyChanged("ErrorCode")
            End Set
        End Property
        
        ''' <summary>
        ''' IsInvoiceImported is the last element (Order 11). A new property appended after it needs
        ''' Order 12 or higher to stay after it in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property IsInvoiceImported() As Boolean
            Get
                Return Me.isInvoiceImportedField
            End Get
            Set
                Me.isInvoiceImportedField = value
                Me.RaisePropertyChanged("IsInvoiceImported")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one file of an import by import and record id, type, name, containing archive, Sdi
    ''' id and date, error details and status. It can also carry further items of the same type as
    ''' associated files, forming a tree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetImportElectronicInvoiceInfoResponseItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private importIdField As String
        
        Private recordIdField As String
        
        Private fileTypeField As System.Nullable(Of FileType)
        
        Private fileNameField As String
        
        Private archiveNameField As String
        
        Private sdiIdField As System.Nullable(Of Long)
        
        Private sdiDateField As System.Nullable(Of Date)
        
        Private errorMessageField As String
        
        Private errorCodeField As System.Nullable(Of ImportElectronicInvoiceCompleteErrorCode)
        
        Private errorDescriptionField As String
        
        ''' <summary>
        ''' The field's element type is the class itself. Each associated file can have associated
        ''' files of its own, so code walking this field must recurse or use a stack.
        ''' </summary>
        Private associatedFilesField() As GetImportElectronicInvoiceInfoResponseItem
        
        Private statusField As InvoiceFileStatus
        
        Private statusDescriptionField As String
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property RecordId() As String
            Get
                Return Me.recordIdField
            End Get
            Set
                Me.recordIdField = value
                Me.RaisePropertyChanged("RecordId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property FileType() As System.Nullable(Of FileType)
            Get
                Return Me.fileTypeField
            End Get
            Set
                Me.fileTypeField = value
                Me.RaisePropertyChanged("FileType")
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property ArchiveName() As String
            Get
                Return Me.archiveNameField
            End Get
            Set
                Me.archiveNameField = value
                Me.RaisePropertyChanged("ArchiveName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property SdiId() As System.Nullable(Of Long)
            Get
                Return Me.sdiIdField
            End Get
            Set
                Me.sdiIdField = value
                Me.RaisePropertyChanged("SdiId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property SdiDate() As System.Nullable(Of Date)
            Get
                Return Me.sdiDateField
            End Get
            Set
                Me.sdiDateField = value
                Me.RaisePropertyChanged("SdiDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
                Me.RaisePropertyChanged("ErrorMessage")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property ErrorCode() As System.Nullable(Of ImportElectronicInvoiceCompleteErrorCode)
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
                Me.RaisePropertyChanged("ErrorCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property ErrorDescription() As String
            Get
                Return Me.errorDescriptionField
            End Get
            Set
                Me.errorDescriptionField = value
                Me.RaisePropertyChanged("ErrorDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray writes an AssociatedFiles wrapper element with one child per entry, each named
        ''' after the item type. An empty array gives an empty wrapper; a Nothing array leaves the
        ''' wrapper out.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=10)>  _
        Public Property AssociatedFiles() As GetImportElectronicInvoiceInfoResponseItem()
            Get
                Return Me.associatedFilesField
            End Get
            Set
                ' Only assigning a whole new array raises PropertyChanged. Replacing or editing
                ' elements inside the existing array changes the data without any notification.
                Me.associatedFilesField = value
                Me.RaisePropertyChanged("AssociatedFiles")
            End Set
        End Property
        
        ''' <summary>
        ''' Status is a non-nullable enum and is always written, while StatusDescription is a
        ''' separate string that may be absent. No code here keeps the text in line with the enum.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property Status() As InvoiceFileStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property StatusDescription() As String
            Get
                Return Me.statusDescriptionField
            End Get
            Set
                Me.statusDescriptionField = value
                Me.RaisePropertyChanged("StatusDescription")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Reports one archive of an import by file name, status and error details. ErrorCode reuses
    ''' the same enum as the per-file items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetImportElectronicInvoiceArchivesResponseItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private fileNameField As String
        
        ''' <summary>
        ''' ArchiveStatus is a different enum from the InvoiceFileStatus used on per-file items, so
        ''' the two status values cannot be compared or assigned to each other directly.
        ''' </summary>
        Private statusField As ArchiveStatus
        
        Private errorMessageField As String
        
        Private errorCodeField As System.Nullable(Of ImportElectronicInvoiceCompleteErrorCode)
        
        Private statusDescriptionField As String
        
        Private errorDescriptionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
                Me.RaisePropertyChanged("FileName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Status() As ArchiveStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
                Me.RaisePropertyChanged("ErrorMessage")
            End Set
        End Property
        
        ''' <summary>
        ''' ErrorCode is the only nullable member of this class. The other five elements are always
        ''' written (Status) or are strings left out when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property ErrorCode() As System.Nullable(Of ImportElectronicInvoiceCompleteErrorCode)
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
                Me.RaisePropertyChanged("ErrorCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property StatusDescription() As String
            Get
                Return Me.statusDescriptionField
            End Get
            Set
                Me.statusDescriptionField = value
                Me.RaisePropertyChanged("StatusDescription")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property ErrorDescription() As String
            Get
                Return Me.errorDescriptionField
            End Get
            Set
                Me.errorDescriptionField = value
                Me.RaisePropertyChanged("ErrorDescription")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups the archives uploaded under one import id, with the upload date, an invoice count and
    ''' an overall import status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetImportElectronicInvoiceArchivesResponseGroupItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private importIdField As String
        
        Private uploadDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' InvoiceCount is its own Integer and is not computed from Archives. An unset count is
        ''' written as 0, whatever the array holds.
        ''' </summary>
        Private invoiceCountField As Integer
        
        Private archivesField() As GetImportElectronicInvoiceArchivesResponseItem
        
        Private statusField As ImportStackStatus
        
        Private statusDescriptionField As String
        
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
        
        ''' <summary>
        ''' UploadDate is nullable and marked IsNullable, so a group with no known upload time
        ''' writes a nil element instead of 0001-01-01T00:00:00.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property UploadDate() As System.Nullable(Of Date)
            Get
                Return Me.uploadDateField
            End Get
            Set
                Me.uploadDateField = value
                Me.RaisePropertyChanged("UploadDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property InvoiceCount() As Integer
            Get
                Return Me.invoiceCountField
            End Get
            Set
                Me.invoiceCountField = value
                Me.RaisePropertyChanged("InvoiceCount")
            End Set
        End Property
        
        ''' <summary>
        ''' Archives is written as a wrapper element containing one child per archive item. As with
        ''' the info item's array, Nothing leaves the wrapper out and changing array contents raises
        ''' no event.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
        Public Property Archives() As GetImportElectronicInvoiceArchivesResponseItem()
            Get
                Return Me.archivesField
            End Get
            Set
                Me.archivesField = value
                Me.RaisePropertyChanged("Archives")
            End Set
        End Property
        
        ''' <summary>
        ''' ImportStackStatus is yet another separate enum, giving the state of the whole group
        ''' rather than of any one archive in Archives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property Status() As ImportStackStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property StatusDescription() As String
            Get
                Return Me.statusDescriptionField
            End Get
            Set
                Me.statusDescriptionField = value
                Me.RaisePropertyChanged("StatusDescription")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds four limits for invoice archives: the file count and three megabyte sizes. All are
    ''' non-nullable Long with no checks in the setters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InvoiceArchiveLimits
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because each limit is a non-nullable Long, a missing element reads back as 0 and an
        ''' unset one is written as 0. A consumer cannot tell an omitted limit from a real zero
        ''' limit.
        ''' </summary>
        Private maxNumberOfFilesField As Long
        
        Private maxSizeMBField As Long
        
        ''' <summary>
        ''' MinChunkSizeMB and MaxChunkSizeMB are stored as given. Any ordering between them, or
        ''' between them and MaxSizeMB, must be kept by the code that sets or reads them.
        ''' </summary>
        Private minChunkSizeMBField As Long
        
        Private maxChunkSizeMBField As Long
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property MaxNumberOfFiles() As Long
            Get
                Return Me.maxNumberOfFilesField
            End Get
            Set
                Me.maxNumberOfFilesField = value
                Me.RaisePropertyChanged("MaxNumberOfFiles")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property MaxSizeMB() As Long
            Get
                Return Me.maxSizeMBField
            End Get
            Set
                Me.maxSizeMBField = value
                Me.RaisePropertyChanged("MaxSizeMB")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property MinChunkSizeMB() As Long
            Get
                Return Me.minChunkSizeMBField
            End Get
            Set
                Me.minChunkSizeMBField = value
                Me.RaisePropertyChanged("MinChunkSizeMB")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property MaxChunkSizeMB() As Long
            Get
                Return Me.maxChunkSizeMBField
            End Get
            Set
                Me.maxChunkSizeMBField = value
                Me.RaisePropertyChanged("MaxChunkSizeMB")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class declares its own copy of this method and its own event, so a handler attached
        ''' to one object never hears changes made to another.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
