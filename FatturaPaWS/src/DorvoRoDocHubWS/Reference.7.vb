' Holds the data objects that XmlSerializer turns into XML elements, and back, for calls to a web
' service. Each property is bound to an element in a fixed Order. Every class keeps its values in
' private backing fields, and each setter stores the new value before it calls
' RaisePropertyChanged with the property's name. AttachmentDescriptionRequest extends
' AttachmentIdentifier and uses the base class's event and raise method.
' ActiveInvoiceAccountingNotesRequest nests InvoiceMetaData items, and
' ConfigurationAccountingNotesRequest nests InvoiceAccountingNotesData items, each as a wrapped
' XML array.
Namespace DorvoRoDocHubWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Partial Public Class AuthUser
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for Username. It stays Nothing until it is set, and in that case the
        ''' serializer leaves the Username element out, because the element is not marked
        ''' IsNullable.
        ''' </summary>
        Private usernameField As String
        
        ''' <summary>
        ''' The password is kept as raw bytes, not as a string. The setter stores the caller's array
        ''' reference as it is, so later changes to that array show through here without any
        ''' PropertyChanged notification.
        ''' </summary>
        Private passwordField() As Byte
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
                ' The field is assigned before the event is raised, so a handler that reads
                ' Username inside the callback sees the new value. The setter does not compare old
                ' and new values, so assigning the same name again still raises the event.
                Me.RaisePropertyChanged("Username")
            End Set
        End Property
        
        ''' <summary>
        ''' The base64Binary DataType makes the serializer write the bytes as base64 text and decode
        ''' them again on read. For example, the three bytes 1, 2, 3 become the text AQID.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=1)>  _
        Public Property Password() As Byte()
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("Password")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised after each property assignment, and only through RaisePropertyChanged. Callers
        ''' that bind to this object subscribe here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in the class. The property name string must match the property
        ''' exactly, or listeners that filter by name will miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local first. A handler removed on another thread
            ' between the null test and the call therefore cannot turn the invocation into a call
            ' on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and nothing happens, so setting a
            ' property on a fresh instance never fails here.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Partial Public Class AttachmentsRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All filter fields except KeyS3 are Nullable. Unset values stay distinct from zero or
        ''' from the default date, so a request can leave any of them out.
        ''' </summary>
        Private idSdiField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' TipoFattura is an enum defined elsewhere. Wrapping it in Nullable lets the request carry
        ''' no invoice type at all.
        ''' </summary>
        Private invoiceTypeField As System.Nullable(Of TipoFattura)
        
        Private bodyNumberField As System.Nullable(Of Integer)
        
        Private keyS3Field As String
        
        Private fromDateField As System.Nullable(Of Date)
        
        Private toDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Because IsNullable is true, a Nothing IdSdi is written as an empty element marked
        ''' xsi:nil="true" instead of being dropped. The receiving side therefore always finds the
        ''' element.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property InvoiceType() As System.Nullable(Of TipoFattura)
            Get
                Return Me.invoiceTypeField
            End Get
            Set
                Me.invoiceTypeField = value
                Me.RaisePropertyChanged("InvoiceType")
            End Set
        End Property
        
        ''' <summary>
        ''' BodyNumber keeps the same nil-element rule as IdSdi. For example, Nothing goes out as a
        ''' nil element, while 0 goes out as the value 0.
        ''' </summary>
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
        
        ''' <summary>
        ''' Unlike its siblings, KeyS3 has no IsNullable flag. A Nothing value makes the serializer
        ''' omit the element entirely rather than write a nil marker.
        ''' </summary>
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
        
        ''' <summary>
        ''' FromDate and ToDate are stored independently. Nothing here checks that FromDate comes
        ''' before ToDate, so any range rule must be enforced by the caller or the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property FromDate() As System.Nullable(Of Date)
            Get
                Return Me.fromDateField
            End Get
            Set
                Me.fromDateField = value
                Me.RaisePropertyChanged("FromDate")
            End Set
        End Property
        
        ''' <summary>
        ''' At Order 5, ToDate is the last element of the request. Inserting a new property means
        ''' renumbering the Order values so the element sequence stays consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property ToDate() As System.Nullable(Of Date)
            Get
                Return Me.toDateField
            End Get
            Set
                Me.toDateField = value
                Me.RaisePropertyChanged("ToDate")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the same raise pattern as in AuthUser, but each class carries its own copy. A
        ''' change to how notifications are raised has to be made in every class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AttachmentDescriptionRequest)),  _
     System.Serializable()>  _
    Partial Public Class AttachmentIdentifier
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is a plain Long, not Nullable, so the element is always written. An unset
        ''' identifier goes out as 0, not as a missing value.
        ''' </summary>
        Private idSdiField As Long
        
        ''' <summary>
        ''' KeyS3 sits beside IdSdi and is omitted from the XML when it is Nothing.
        ''' </summary>
        Private keyS3Field As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdSdi() As Long
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property KeyS3() As String
            Get
                Return Me.keyS3Field
            End Get
            Set
                Me.keyS3Field = value
                Me.RaisePropertyChanged("KeyS3")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This method is Protected so that AttachmentDescriptionRequest can raise the base class's
        ''' PropertyChanged event from its own setter. The subclass declares no event of its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Partial Public Class AttachmentDescriptionRequest
        Inherits AttachmentIdentifier
        
        ''' <summary>
        ''' This is the only field the subclass adds. IdSdi and KeyS3 come from
        ''' AttachmentIdentifier.
        ''' </summary>
        Private newDescriptionField As String
        
        ''' <summary>
        ''' Order 0 counts within this class only. XmlSerializer writes the base class's IdSdi and
        ''' KeyS3 first and then NewDescription, so the element sequence is IdSdi, KeyS3,
        ''' NewDescription.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NewDescription() As String
            Get
                Return Me.newDescriptionField
            End Get
            Set
                Me.newDescriptionField = value
                ' This calls the inherited RaisePropertyChanged, so subscribers to the base
                ' class's PropertyChanged event receive "NewDescription" as the property name.
                Me.RaisePropertyChanged("NewDescription")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Partial Public Class AttachmentRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These fields mirror AttachmentsRequest, but none of them is Nullable. Every value-type
        ''' element is always sent: IdSdi and BodyNumber default to 0, and InvoiceType defaults to
        ''' the enum's zero value.
        ''' </summary>
        Private idSdiField As Long
        
        Private invoiceTypeField As TipoFattura
        
        Private bodyNumberField As Integer
        
        ''' <summary>
        ''' FileDescription and FileName are strings with no IsNullable flag. Either one is left out
        ''' of the XML when it is Nothing.
        ''' </summary>
        Private fileDescriptionField As String
        
        Private fileNameField As String
        
        ''' <summary>
        ''' The file bytes are held by reference. Large files stay in memory for the object's
        ''' lifetime and grow by about a third when they are encoded as base64 text.
        ''' </summary>
        Private fileContentField() As Byte
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdSdi() As Long
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property InvoiceType() As TipoFattura
            Get
                Return Me.invoiceTypeField
            End Get
            Set
                Me.invoiceTypeField = value
                Me.RaisePropertyChanged("InvoiceType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property BodyNumber() As Integer
            Get
                Return Me.bodyNumberField
            End Get
            Set
                Me.bodyNumberField = value
                Me.RaisePropertyChanged("BodyNumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property FileDescription() As String
            Get
                Return Me.fileDescriptionField
            End Get
            Set
                Me.fileDescriptionField = value
                Me.RaisePropertyChanged("FileDescription")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' As with Password, the content is written as base64 text. An empty array produces an
        ''' empty element, while Nothing drops the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=5)>  _
        Public Property FileContent() As Byte()
            Get
                Return Me.fileContentField
            End Get
            Set
                Me.fileContentField = value
                Me.RaisePropertyChanged("FileContent")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the per-class copy of the notification helper. Every setter above funnels
        ''' through it with its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Partial Public Class InvoiceMetaData
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The label and value pair are plain strings. Nothing here ties a label to a fixed set or
        ''' enforces any format on the value.
        ''' </summary>
        Private labelMetaDataField As String
        
        Private valueMetadaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property LabelMetaData() As String
            Get
                Return Me.labelMetaDataField
            End Get
            Set
                Me.labelMetaDataField = value
                Me.RaisePropertyChanged("LabelMetaData")
            End Set
        End Property
        
        ''' <summary>
        ''' No ElementName is given, so the XML element takes the property's name, ValueMetada,
        ''' exactly as spelled. Renaming the property would change the element the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ValueMetada() As String
            Get
                Return Me.valueMetadaField
            End Get
            Set
                Me.valueMetadaField = value
                Me.RaisePropertyChanged("ValueMetada")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This helper follows the same null-safe copy-then-invoke pattern used throughout, for
        ''' label and value changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Partial Public Class ActiveInvoiceAccountingNotesRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private transactionIdField As String
        
        ''' <summary>
        ''' The array of InvoiceMetaData items travels with this request. The setter replaces the
        ''' whole array, and editing its elements afterwards raises no notification on this object.
        ''' </summary>
        Private invoiceMetaDataField() As InvoiceMetaData
        
        ''' <summary>
        ''' This is a plain Boolean, so SetState is always written and defaults to False when it is
        ''' never set.
        ''' </summary>
        Private setStateField As Boolean
        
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
        
        ''' <summary>
        ''' XmlArrayAttribute writes a wrapping InvoiceMetaData element, with one child element per
        ''' item. An empty array yields an empty wrapper, and Nothing omits the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property InvoiceMetaData() As InvoiceMetaData()
            Get
                Return Me.invoiceMetaDataField
            End Get
            Set
                Me.invoiceMetaDataField = value
                Me.RaisePropertyChanged("InvoiceMetaData")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property SetState() As Boolean
            Get
                Return Me.setStateField
            End Get
            Set
                Me.setStateField = value
                Me.RaisePropertyChanged("SetState")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The raise helper for the accounting-notes request. Assigning the array property raises
        ''' "InvoiceMetaData" whether or not the contents changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Partial Public Class ConfigurationAccountingNotesRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' InvoiceType is not Nullable here, so a configuration request always carries an invoice
        ''' type, defaulting to the enum's zero value.
        ''' </summary>
        Private invoiceTypeField As TipoFattura
        
        ''' <summary>
        ''' DefaultInvoiceState and MetadataInvoiceState are free strings. Nothing in this class
        ''' restricts their values.
        ''' </summary>
        Private defaultInvoiceStateField As String
        
        Private metadataInvoiceStateField As String
        
        ''' <summary>
        ''' The array of InvoiceAccountingNotesData entries, each carrying its own Index,
        ''' visibility, required flag, description and allowed values.
        ''' </summary>
        Private metadataDescriptionAndVisibilityField() As InvoiceAccountingNotesData
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property InvoiceType() As TipoFattura
            Get
                Return Me.invoiceTypeField
            End Get
            Set
                Me.invoiceTypeField = value
                Me.RaisePropertyChanged("InvoiceType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property DefaultInvoiceState() As String
            Get
                Return Me.defaultInvoiceStateField
            End Get
            Set
                Me.defaultInvoiceStateField = value
                Me.RaisePropertyChanged("DefaultInvoiceState")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property MetadataInvoiceState() As String
            Get
                Return Me.metadataInvoiceStateField
            End Get
            Set
                Me.metadataInvoiceStateField = value
                Me.RaisePropertyChanged("MetadataInvoiceState")
            End Set
        End Property
        
        ''' <summary>
        ''' The array is wrapped the same way as in ActiveInvoiceAccountingNotesRequest. Its items
        ''' are written in array order, whatever their Index values are.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
        Public Property MetadataDescriptionAndVisibility() As InvoiceAccountingNotesData()
            Get
                Return Me.metadataDescriptionAndVisibilityField
            End Get
            Set
                Me.metadataDescriptionAndVisibilityField = value
                Me.RaisePropertyChanged("MetadataDescriptionAndVisibility")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The notification helper for the configuration request. It is raised once per assignment,
        ''' including when the array property is replaced.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Serializable()>  _
    Partial Public Class InvoiceAccountingNotesData
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Index is stored as given. Nothing here checks that indexes are unique, in range, or
        ''' match the entry's position in the containing array.
        ''' </summary>
        Private indexField As Integer
        
        Private visibleField As Boolean
        
        ''' <summary>
        ''' Visible and Required are independent flags. This class allows a field that is required
        ''' but not visible.
        ''' </summary>
        Private requiredField As Boolean
        
        Private descriptionField As String
        
        ''' <summary>
        ''' The allowed values are kept as a string array, which may be Nothing, empty or hold
        ''' duplicates, since none of these cases is checked here.
        ''' </summary>
        Private valuesField() As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Index() As Integer
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
                Me.RaisePropertyChanged("Index")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Visible() As Boolean
            Get
                Return Me.visibleField
            End Get
            Set
                Me.visibleField = value
                Me.RaisePropertyChanged("Visible")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Required() As Boolean
            Get
                Return Me.requiredField
            End Get
            Set
                Me.requiredField = value
                Me.RaisePropertyChanged("Required")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Values is written as a wrapper element with one child per entry, named string by the
        ''' serializer's default for String items. For example, two values produce a Values element
        ''' with two string children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=4)>  _
        Public Property Values() As String()
            Get
                Return Me.valuesField
            End Get
            Set
                Me.valuesField = value
                Me.RaisePropertyChanged("Values")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The last per-class copy of the raise helper. Any listener registered on an
        ''' InvoiceAccountingNotesData item is notified through here after each of its five setters.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
