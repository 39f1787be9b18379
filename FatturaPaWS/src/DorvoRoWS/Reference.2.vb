' Defines the serializable message types exchanged with a remote invoice service: filters sent
' with requests, PDF file responses, credentials, processing-state pairs and accounting-notes
' configuration. Each class keeps private backing fields behind public properties, which the
' DataContractSerializer reads and writes by property name under the XML namespace in the class's
' DataContract attribute. Every setter stores a value only when it differs from the current one,
' then calls that class's own RaisePropertyChanged so bound views and observers learn of the
' change. Elements the class does not know are kept in ExtensionData and written back on
' reserialization. ElectronicInvoicePdfResponse carries an array of ElectronicInvoiceResponseFile.
Option Strict On
Option Explicit On


Namespace DorvoRoWS
    
    ''' <summary>
    ''' Filter sent when asking for invoice PDFs. The wire contract is set by the Name and Namespace
    ''' in the DataContract attribute, not by the VB class name, so changing either breaks matching
    ''' with the service; DebuggerStepThrough makes the debugger step over these simple accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicInvoiceFilterPdf", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO")>  _
    Public Class ElectronicInvoiceFilterPdf
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept out of runtime serialization under the Serializable attribute; the data contract
        ''' serializer reaches unknown elements through the ExtensionData property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets runtime deserialization accept a stream that lacks this field,
        ''' leaving it at its default, here Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiceUfficioField As String
        
        ''' <summary>
        ''' Nullable so that "no file type given" (Nothing) stays distinct from every TipoFile
        ''' member, including the one with value zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileTypeField As System.Nullable(Of TipoFile)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FilenameField As String
        
        ''' <summary>
        ''' Plain Boolean, unlike SimplifiedView: it always holds a value, False until set, so it
        ''' can never be absent the way the nullable members can.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GetAttachmentsField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdEsitoField As String
        
        ''' <summary>
        ''' Nothing means no identifier was set; any Long, including zero, counts as a real value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSdiField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Three states: Nothing, True or False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SimplifiedViewField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Browsable(False) hides this from property grids. The setter has no equality check and
        ''' raises no PropertyChanged, so the serializer can fill it silently.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Name given, the XML element takes the property name exactly as written; with no
        ''' IsRequired, a missing element leaves the field Nothing. Without an Order, members are
        ''' written alphabetically by name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodiceUfficio() As String
            Get
                Return Me.CodiceUfficioField
            End Get
            Set
                ' Compares identity, not text: assigning a different string object holding the
                ' same characters still stores it and raises the event, while assigning the same
                ' instance, or Nothing over Nothing, does nothing.
                If (Object.ReferenceEquals(Me.CodiceUfficioField, value) <> true) Then
                    Me.CodiceUfficioField = value
                    Me.RaisePropertyChanged("CodiceUfficio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileType() As System.Nullable(Of TipoFile)
            Get
                Return Me.FileTypeField
            End Get
            Set
                ' Nullable Equals compares values: Nothing over Nothing yields True and raises
                ' nothing; Nothing to a TipoFile member, or one member to another, yields False,
                ' so the value is stored and the event fires.
                If (Me.FileTypeField.Equals(value) <> true) Then
                    Me.FileTypeField = value
                    Me.RaisePropertyChanged("FileType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Filename() As String
            Get
                Return Me.FilenameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FilenameField, value) <> true) Then
                    Me.FilenameField = value
                    Me.RaisePropertyChanged("Filename")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GetAttachments() As Boolean
            Get
                Return Me.GetAttachmentsField
            End Get
            Set
                ' Equals on Boolean is by value; on a fresh object, setting False changes nothing
                ' and raises no event, since the field already defaults to False.
                If (Me.GetAttachmentsField.Equals(value) <> true) Then
                    Me.GetAttachmentsField = value
                    Me.RaisePropertyChanged("GetAttachments")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdEsito() As String
            Get
                Return Me.IdEsitoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdEsitoField, value) <> true) Then
                    Me.IdEsitoField = value
                    Me.RaisePropertyChanged("IdEsito")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSdi() As System.Nullable(Of Long)
            Get
                Return Me.IdSdiField
            End Get
            Set
                ' Worked case: field 42, value 42 gives Equals True, so no event; field 42, value
                ' Nothing gives False, so the field is cleared and "IdSdi" is raised.
                If (Me.IdSdiField.Equals(value) <> true) Then
                    Me.IdSdiField = value
                    Me.RaisePropertyChanged("IdSdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SimplifiedView() As System.Nullable(Of Boolean)
            Get
                Return Me.SimplifiedViewField
            End Get
            Set
                ' Switching between Nothing, True and False raises the event; setting the current
                ' state again does not.
                If (Me.SimplifiedViewField.Equals(value) <> true) Then
                    Me.SimplifiedViewField = value
                    Me.RaisePropertyChanged("SimplifiedView")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the delegate into a local before testing it, so a handler removed on another
        ''' thread between the test and the call cannot cause a NullReferenceException. With no
        ''' subscribers nothing happens. The name passed must match the property name exactly, or
        ''' listeners keyed on that name ignore the notice.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapping the files returned for a PDF request; it has only the Files member besides
    ''' the extension data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicInvoicePdfResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO")>  _
    Public Class ElectronicInvoicePdfResponse
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds Nothing until set; an empty array and Nothing are separate states that callers
        ''' reading Files must both handle.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FilesField() As ElectronicInvoiceResponseFile
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Files() As ElectronicInvoiceResponseFile()
            Get
                Return Me.FilesField
            End Get
            Set
                ' Only swapping in a different array object notifies; writing into an element of
                ' the current array, such as Files(0) = x, changes data without raising
                ' PropertyChanged.
                If (Object.ReferenceEquals(Me.FilesField, value) <> true) Then
                    Me.FilesField = value
                    Me.RaisePropertyChanged("Files")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' One returned file: raw bytes plus description, filename and type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicInvoiceResponseFile", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO")>  _
    Public Class ElectronicInvoiceResponseFile
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The data contract serializer carries Byte arrays as base64 text in XML. The getter hands
        ''' back the stored array itself, so edits a caller makes to it are seen here with no change
        ''' notice.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ContentField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FilenameField As String
        
        ''' <summary>
        ''' Not nullable, unlike FileType in the filter: an absent element leaves the enum's zero
        ''' value, which cannot be told apart from that member having been sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeField As TipoFile
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Content() As Byte()
            Get
                Return Me.ContentField
            End Get
            Set
                ' Reference comparison: replacing Content with a new array of identical bytes
                ' still raises "Content".
                If (Object.ReferenceEquals(Me.ContentField, value) <> true) Then
                    Me.ContentField = value
                    Me.RaisePropertyChanged("Content")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Filename() As String
            Get
                Return Me.FilenameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FilenameField, value) <> true) Then
                    Me.FilenameField = value
                    Me.RaisePropertyChanged("Filename")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Type() As TipoFile
            Get
                Return Me.TypeField
            End Get
            Set
                ' Equals on an enum compares the underlying number, so re-assigning the current
                ' member raises nothing.
                If (Me.TypeField.Equals(value) <> true) Then
                    Me.TypeField = value
                    Me.RaisePropertyChanged("Type")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Credentials pair of customer code and password bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Auth", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO")>  _
    Public Class Auth
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerCodeField As String
        
        ''' <summary>
        ''' Stored as the very array passed to the setter, with no copy made, and sent as base64
        ''' like any Byte array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PasswordField() As Byte
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerCode() As String
            Get
                Return Me.CustomerCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CustomerCodeField, value) <> true) Then
                    Me.CustomerCodeField = value
                    Me.RaisePropertyChanged("CustomerCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Password() As Byte()
            Get
                Return Me.PasswordField
            End Get
            Set
                ' Identity check as elsewhere: a new array with the same bytes counts as a change.
                If (Object.ReferenceEquals(Me.PasswordField, value) <> true) Then
                    Me.PasswordField = value
                    Me.RaisePropertyChanged("Password")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Filter whose DataContract uses a different XML namespace from the types around it, so its
    ''' elements must be qualified under that namespace for the serializer to match them. It embeds
    ''' a GetFattureRequest in its request member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetElectronicInvoicesFilter", [Namespace]:="http://2csolution.it/FatturaPassivaPA/DTO/V1.0")>  _
    Public Class GetElectronicInvoicesFilter
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiceUfficioField As String
        
        ''' <summary>
        ''' Both dates are nullable and independent; nothing here checks that StartDate comes before
        ''' EndDate.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndDateField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StartDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nothing means no processing state was set; any member of StateDataProcessingEnum is a
        ''' real value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StateDataProcessingField As System.Nullable(Of StateDataProcessingEnum)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private requestField As GetFattureRequest
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodiceUfficio() As String
            Get
                Return Me.CodiceUfficioField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CodiceUfficioField, value) <> true) Then
                    Me.CodiceUfficioField = value
                    Me.RaisePropertyChanged("CodiceUfficio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EndDate() As System.Nullable(Of Date)
            Get
                Return Me.EndDateField
            End Get
            Set
                ' Date equality compares ticks and ignores Kind, so assigning the same instant
                ' with a different Kind raises no event and keeps the old value with its old Kind.
                If (Me.EndDateField.Equals(value) <> true) Then
                    Me.EndDateField = value
                    Me.RaisePropertyChanged("EndDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StartDate() As System.Nullable(Of Date)
            Get
                Return Me.StartDateField
            End Get
            Set
                If (Me.StartDateField.Equals(value) <> true) Then
                    Me.StartDateField = value
                    Me.RaisePropertyChanged("StartDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StateDataProcessing() As System.Nullable(Of StateDataProcessingEnum)
            Get
                Return Me.StateDataProcessingField
            End Get
            Set
                If (Me.StateDataProcessingField.Equals(value) <> true) Then
                    Me.StateDataProcessingField = value
                    Me.RaisePropertyChanged("StateDataProcessing")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The lower-case name is the XML element name; XML names are case-sensitive, so renaming
        ''' this to Request would change what is put on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property request() As GetFattureRequest
            Get
                Return Me.requestField
            End Get
            Set
                ' Identity check: swapping in another GetFattureRequest object raises the event,
                ' but changing members inside the current one does not raise it here.
                If (Object.ReferenceEquals(Me.requestField, value) <> true) Then
                    Me.requestField = value
                    Me.RaisePropertyChanged("request")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Description and value string pair, both optional; its DataContract uses yet another XML
    ''' namespace from the classes before it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicInvoiceStateDataProcessing", [Namespace]:="http://schemas.datacontract.org/2004/07/ElectronicInvoiceCounters")>  _
    Public Class ElectronicInvoiceStateDataProcessing
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Value() As String
            Get
                Return Me.ValueField
            End Get
            Set
                ' VB is case-insensitive, so inside this setter value resolves to the setter's
                ' implicit parameter, not to the Value property; the comparison is the same
                ' identity check as the other string setters.
                If (Object.ReferenceEquals(Me.ValueField, value) <> true) Then
                    Me.ValueField = value
                    Me.RaisePropertyChanged("Value")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Accounting-notes configuration: two state strings plus an array of per-item
    ''' InvoiceAccountingNotesData entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ConfigurationAccountingNotes", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO")>  _
    Public Class ConfigurationAccountingNotes
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DefaultInvoiceStateField As String
        
        ''' <summary>
        ''' Nothing until set; as with Files, changing an element of the array does not raise
        ''' PropertyChanged, only assigning a new array does.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MetadataDescriptionAndVisibilityField() As InvoiceAccountingNotesData
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MetadataInvoiceStateField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DefaultInvoiceState() As String
            Get
                Return Me.DefaultInvoiceStateField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DefaultInvoiceStateField, value) <> true) Then
                    Me.DefaultInvoiceStateField = value
                    Me.RaisePropertyChanged("DefaultInvoiceState")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MetadataDescriptionAndVisibility() As InvoiceAccountingNotesData()
            Get
                Return Me.MetadataDescriptionAndVisibilityField
            End Get
            Set
                ' Assigning a new array with the same entries still counts as a change, because
                ' the test is on object identity.
                If (Object.ReferenceEquals(Me.MetadataDescriptionAndVisibilityField, value) <> true) Then
                    Me.MetadataDescriptionAndVisibilityField = value
                    Me.RaisePropertyChanged("MetadataDescriptionAndVisibility")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MetadataInvoiceState() As String
            Get
                Return Me.MetadataInvoiceStateField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MetadataInvoiceStateField, value) <> true) Then
                    Me.MetadataInvoiceStateField = value
                    Me.RaisePropertyChanged("MetadataInvoiceState")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and helper; there is no shared base type, so a change
        ''' to notification logic must be repeated in every class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a subclass can raise notices for members it adds; same local-copy pattern
        ''' as in the other classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
