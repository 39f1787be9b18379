' Data contract classes exchanged with a WCF service under one shared contract namespace. They
' carry accounting-note descriptors, a notes request for an invoice body, single- and
' multi-attachment requests, an attachment listing response and an attachment identifier. Every
' class has the same shape: private backing fields, public DataMember properties whose setters
' store a new value and raise PropertyChanged only when it differs from the old one, and an
' ExtensionData slot. That slot keeps XML members the contract does not declare, so they survive a
' read-modify-send round trip. The classes share no state and need no particular call order; each
' instance is a self-contained value holder.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace DorvoRoWS
    
    ''' <summary>
    ''' The serializer binds incoming XML by the DataContract Name and Namespace strings, not by the
    ''' VB class name, so editing either string stops existing messages from mapping onto this
    ''' class. SerializableAttribute also lets field-based runtime formatters handle it.
    ''' DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InvoiceAccountingNotesData", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Public Class InvoiceAccountingNotesData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from field-based runtime serialization. Only the DataContractSerializer fills
        ''' and reads this slot, through the IExtensibleDataObject property, so elements this class
        ''' does not declare are written back unchanged when the object is sent again.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a field-based formatter read older payloads that lack this field,
        ''' leaving it at its default of Nothing instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        ''' <summary>
        ''' Non-nullable, so after deserialization a missing element and an explicit 0 both read as
        ''' 0. The Boolean fields below behave the same way and default to False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RequiredField As Boolean
        
        ''' <summary>
        ''' The array reference is stored exactly as passed to the setter, with no copy, so the
        ''' caller and this object share one array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValuesField() As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VisibleField As Boolean
        
        ''' <summary>
        ''' Browsable(False) hides this member from property grids and designers. Unlike the data
        ''' properties, the setter assigns unconditionally and raises no PropertyChanged, so
        ''' listeners are never told when the serializer replaces the extension data.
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
        ''' With no Name or Order given, the wire element name is the property name. The
        ''' DataContractSerializer writes members in alphabetical order, so renaming a property
        ''' changes both its element name and possibly its position in the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                ' Strings are compared by reference, not content. Assigning the same instance is
                ' ignored, but assigning a distinct string with equal text, for example New
                ' String("x"c, 1) after "x", stores it and raises the event again.
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Index() As Integer
            Get
                Return Me.IndexField
            End Get
            Set
                ' Integer.Equals compares values. Setting Index from 3 to 3 does nothing, while 3
                ' to 4 stores 4 and raises PropertyChanged with "Index".
                If (Me.IndexField.Equals(value) <> true) Then
                    Me.IndexField = value
                    Me.RaisePropertyChanged("Index")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Required() As Boolean
            Get
                Return Me.RequiredField
            End Get
            Set
                If (Me.RequiredField.Equals(value) <> true) Then
                    Me.RequiredField = value
                    Me.RaisePropertyChanged("Required")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Values() As String()
            Get
                Return Me.ValuesField
            End Get
            Set
                ' Because the array is compared by reference, replacing an element inside the
                ' current array, such as Values(0) = "y", changes the data without any
                ' notification. Only assigning a different array instance, or Nothing, is
                ' announced.
                If (Object.ReferenceEquals(Me.ValuesField, value) <> true) Then
                    Me.ValuesField = value
                    Me.RaisePropertyChanged("Values")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Visible() As Boolean
            Get
                Return Me.VisibleField
            End Get
            Set
                If (Me.VisibleField.Equals(value) <> true) Then
                    Me.VisibleField = value
                    Me.RaisePropertyChanged("Visible")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden PropertyChangedEvent delegate field, which
        ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local before the null test means the invocation uses the
            ' same list that was checked. A handler removed on another thread between the test and
            ' the call therefore cannot turn the call into a NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and setters change state without
            ' notifying anyone.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread after the backing field has
                ' already been updated. A handler therefore reads the new value, and an exception
                ' thrown by a handler propagates out of the property setter with the change kept.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The contract name must match the service's message type exactly. This request pairs a body
    ''' number and an IdSdi value with an array of InvoiceMetaData entries and a SetState flag.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PassiveInvoiceAccountingNotesRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Public Class PassiveInvoiceAccountingNotesRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A plain Integer here, so an unset value is sent as 0. The Nullable(Of Integer)
        ''' BodyNumber in AttachmentsRequest can instead carry Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BodyNumberField As Integer
        
        ''' <summary>
        ''' A 64-bit Long, so values above Integer.MaxValue (2,147,483,647) fit. When never set it
        ''' is sent as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSdiField As Long
        
        ''' <summary>
        ''' Nothing and an empty array are distinct states and serialize differently: Nothing
        ''' becomes a nil element, and an empty array becomes an element with no children.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InvoiceMetaDataField() As InvoiceMetaData
        
        ''' <summary>
        ''' Defaults to False, so a sender that never sets it transmits False rather than omitting
        ''' the value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SetStateField As Boolean
        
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
        Public Property BodyNumber() As Integer
            Get
                Return Me.BodyNumberField
            End Get
            Set
                If (Me.BodyNumberField.Equals(value) <> true) Then
                    Me.BodyNumberField = value
                    Me.RaisePropertyChanged("BodyNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSdi() As Long
            Get
                Return Me.IdSdiField
            End Get
            Set
                If (Me.IdSdiField.Equals(value) <> true) Then
                    Me.IdSdiField = value
                    Me.RaisePropertyChanged("IdSdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InvoiceMetaData() As InvoiceMetaData()
            Get
                Return Me.InvoiceMetaDataField
            End Get
            Set
                ' Nothing assigned over Nothing counts as no change. Going from Nothing to an
                ' array, or from an array to Nothing, raises the event.
                If (Object.ReferenceEquals(Me.InvoiceMetaDataField, value) <> true) Then
                    Me.InvoiceMetaDataField = value
                    Me.RaisePropertyChanged("InvoiceMetaData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SetState() As Boolean
            Get
                Return Me.SetStateField
            End Get
            Set
                If (Me.SetStateField.Equals(value) <> true) Then
                    Me.SetStateField = value
                    Me.RaisePropertyChanged("SetState")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can reuse it for its own properties. The name string is
        ''' passed through unchecked and must match the property name exactly for binding listeners
        ''' to refresh the right member.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike AttachmentsRequest, every numeric member here is non-nullable, so BodyNumber and
    ''' IdSdi always travel with a value, defaulting to 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AttachmentRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Public Class AttachmentRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BodyNumberField As Integer
        
        ''' <summary>
        ''' The DataContractSerializer writes a Byte() as a single base64 text element. The whole
        ''' file is held in memory and grows by about a third on the wire: every 3 bytes become 4
        ''' characters, so 300 KB of content becomes 400 KB of text.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileContentField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSdiField As Long
        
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
        Public Property BodyNumber() As Integer
            Get
                Return Me.BodyNumberField
            End Get
            Set
                If (Me.BodyNumberField.Equals(value) <> true) Then
                    Me.BodyNumberField = value
                    Me.RaisePropertyChanged("BodyNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileContent() As Byte()
            Get
                Return Me.FileContentField
            End Get
            Set
                ' Reusing one buffer by overwriting its bytes and assigning it again raises no
                ' event, because the reference has not changed.
                If (Object.ReferenceEquals(Me.FileContentField, value) <> true) Then
                    Me.FileContentField = value
                    Me.RaisePropertyChanged("FileContent")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileDescription() As String
            Get
                Return Me.FileDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileDescriptionField, value) <> true) Then
                    Me.FileDescriptionField = value
                    Me.RaisePropertyChanged("FileDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set
                ' No validation happens in the setter: Nothing, an empty string or any text is
                ' stored as given and serialized unchanged.
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSdi() As Long
            Get
                Return Me.IdSdiField
            End Get
            Set
                ' Long.Equals compares the numeric value. Assigning 0 to a fresh instance raises
                ' nothing, because 0 is already the field's default.
                If (Me.IdSdiField.Equals(value) <> true) Then
                    Me.IdSdiField = value
                    Me.RaisePropertyChanged("IdSdi")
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
    ''' Every numeric and date member here is Nullable, so each can be left as Nothing and is then
    ''' sent as a nil element instead of a default value. KeyS3, being a string, can also be
    ''' Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AttachmentsRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Public Class AttachmentsRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Nullable(Of Integer) keeps "not set" (Nothing) separate from 0, which a plain Integer
        ''' cannot do.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BodyNumberField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Using Nullable(Of Date) rather than Date avoids an unset value silently becoming
        ''' Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FromDateField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSdiField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KeyS3Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ToDateField As System.Nullable(Of Date)
        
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
        Public Property BodyNumber() As System.Nullable(Of Integer)
            Get
                Return Me.BodyNumberField
            End Get
            Set
                ' Nullable.Equals checks HasValue before comparing values. Nothing to Nothing is
                ' no change, Nothing to 0 is a change and raises the event, and 5 to 5 is no
                ' change.
                If (Me.BodyNumberField.Equals(value) <> true) Then
                    Me.BodyNumberField = value
                    Me.RaisePropertyChanged("BodyNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FromDate() As System.Nullable(Of Date)
            Get
                Return Me.FromDateField
            End Get
            Set
                ' Date equality compares ticks only, not Kind. Replacing a local time with a UTC
                ' value that has the same ticks counts as no change, and the stored value keeps
                ' its old Kind.
                If (Me.FromDateField.Equals(value) <> true) Then
                    Me.FromDateField = value
                    Me.RaisePropertyChanged("FromDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSdi() As System.Nullable(Of Long)
            Get
                Return Me.IdSdiField
            End Get
            Set
                If (Me.IdSdiField.Equals(value) <> true) Then
                    Me.IdSdiField = value
                    Me.RaisePropertyChanged("IdSdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KeyS3() As String
            Get
                Return Me.KeyS3Field
            End Get
            Set
                ' Compared by reference like the other strings, so an equal but separately built
                ' key string still raises PropertyChanged.
                If (Object.ReferenceEquals(Me.KeyS3Field, value) <> true) Then
                    Me.KeyS3Field = value
                    Me.RaisePropertyChanged("KeyS3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ToDate() As System.Nullable(Of Date)
            Get
                Return Me.ToDateField
            End Get
            Set
                ' The same rule as FromDate applies: Nothing over Nothing is ignored, and any
                ' change in HasValue or in ticks is announced.
                If (Me.ToDateField.Equals(value) <> true) Then
                    Me.ToDateField = value
                    Me.RaisePropertyChanged("ToDate")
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
    ''' A response record in the same contract namespace. Most of its date and numeric members are
    ''' Nullable, so a reader must expect Nothing wherever the service omits or nils a value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AttachmentsResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Public Class AttachmentsResponse
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A non-nullable Long, so an absent element reads back as 0 and cannot be told apart from
        ''' a real zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentKbSizeField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BodyNumberField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Each of the three dates can be Nothing independently. Code reading them should test
        ''' HasValue first, because .Value on Nothing throws InvalidOperationException.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DatePdAField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DatePdVField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateRdVField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        ''' <summary>
        ''' IdDocument, IdPdV and IdRdV are held as strings, not numbers like IdSdi, so any text
        ''' passes through unchanged and Nothing is possible.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdDocumentField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdRdVField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSdiField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KeyS3Field As String
        
        ''' <summary>
        ''' A non-nullable Integer: a response without this element yields 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusLegalStorageField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UploadDateField As System.Nullable(Of Date)
        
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
        Public Property AttachmentKbSize() As Long
            Get
                Return Me.AttachmentKbSizeField
            End Get
            Set
                ' Value comparison on Long means a size of 0 set on a new instance raises nothing,
                ' because it equals the default.
                If (Me.AttachmentKbSizeField.Equals(value) <> true) Then
                    Me.AttachmentKbSizeField = value
                    Me.RaisePropertyChanged("AttachmentKbSize")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BodyNumber() As System.Nullable(Of Integer)
            Get
                Return Me.BodyNumberField
            End Get
            Set
                ' Nothing over Nothing is ignored, while 1 over Nothing is a change and raises
                ' "BodyNumber".
                If (Me.BodyNumberField.Equals(value) <> true) Then
                    Me.BodyNumberField = value
                    Me.RaisePropertyChanged("BodyNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DatePdA() As System.Nullable(Of Date)
            Get
                Return Me.DatePdAField
            End Get
            Set
                If (Me.DatePdAField.Equals(value) <> true) Then
                    Me.DatePdAField = value
                    Me.RaisePropertyChanged("DatePdA")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DatePdV() As System.Nullable(Of Date)
            Get
                Return Me.DatePdVField
            End Get
            Set
                If (Me.DatePdVField.Equals(value) <> true) Then
                    Me.DatePdVField = value
                    Me.RaisePropertyChanged("DatePdV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateRdV() As System.Nullable(Of Date)
            Get
                Return Me.DateRdVField
            End Get
            Set
                If (Me.DateRdVField.Equals(value) <> true) Then
                    Me.DateRdVField = value
                    Me.RaisePropertyChanged("DateRdV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileDescription() As String
            Get
                Return Me.FileDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileDescriptionField, value) <> true) Then
                    Me.FileDescriptionField = value
                    Me.RaisePropertyChanged("FileDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdDocument() As String
            Get
                Return Me.IdDocumentField
            End Get
            Set
                ' Reference comparison, so re-reading a response into a new string and assigning
                ' it raises the event even when the text is identical.
                If (Object.ReferenceEquals(Me.IdDocumentField, value) <> true) Then
                    Me.IdDocumentField = value
                    Me.RaisePropertyChanged("IdDocument")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdPdV() As String
            Get
                Return Me.IdPdVField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdPdVField, value) <> true) Then
                    Me.IdPdVField = value
                    Me.RaisePropertyChanged("IdPdV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdRdV() As String
            Get
                Return Me.IdRdVField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdRdVField, value) <> true) Then
                    Me.IdRdVField = value
                    Me.RaisePropertyChanged("IdRdV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSdi() As System.Nullable(Of Long)
            Get
                Return Me.IdSdiField
            End Get
            Set
                ' Nullable(Of Long) here, unlike the plain Long IdSdi in AttachmentRequest and
                ' AttachmentIdentifier, so a response can report no IdSdi at all.
                If (Me.IdSdiField.Equals(value) <> true) Then
                    Me.IdSdiField = value
                    Me.RaisePropertyChanged("IdSdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KeyS3() As String
            Get
                Return Me.KeyS3Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.KeyS3Field, value) <> true) Then
                    Me.KeyS3Field = value
                    Me.RaisePropertyChanged("KeyS3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatusLegalStorage() As Integer
            Get
                Return Me.StatusLegalStorageField
            End Get
            Set
                If (Me.StatusLegalStorageField.Equals(value) <> true) Then
                    Me.StatusLegalStorageField = value
                    Me.RaisePropertyChanged("StatusLegalStorage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UploadDate() As System.Nullable(Of Date)
            Get
                Return Me.UploadDateField
            End Get
            Set
                ' Nothing assigned over a stored date is a change and notifies listeners with
                ' "UploadDate".
                If (Me.UploadDateField.Equals(value) <> true) Then
                    Me.UploadDateField = value
                    Me.RaisePropertyChanged("UploadDate")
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
    ''' KnownType registers AttachmentDescriptionRequest with the serializer. Where this type is
    ''' expected, that type can then be read and written in its place, marked with an xsi:type
    ''' attribute. Without the registration, such payloads fail to deserialize.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AttachmentIdentifier", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(AttachmentDescriptionRequest)),  _
     System.SerializableAttribute()>  _
    Public Class AttachmentIdentifier
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A plain Long, so an identifier built without setting IdSdi is sent with 0, unlike the
        ''' Nullable IdSdi in AttachmentsRequest.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSdiField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KeyS3Field As String
        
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
        Public Property IdSdi() As Long
            Get
                Return Me.IdSdiField
            End Get
            Set
                If (Me.IdSdiField.Equals(value) <> true) Then
                    Me.IdSdiField = value
                    Me.RaisePropertyChanged("IdSdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KeyS3() As String
            Get
                Return Me.KeyS3Field
            End Get
            Set
                ' A key assigned as the very same string instance raises nothing, while any other
                ' instance, including Nothing over a key, raises "KeyS3".
                If (Object.ReferenceEquals(Me.KeyS3Field, value) <> true) Then
                    Me.KeyS3Field = value
                    Me.RaisePropertyChanged("KeyS3")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy gives the same race protection as in the other classes: the list that
            ' was null-checked is the one invoked.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
