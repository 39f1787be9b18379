' Defines serializable request and response contracts about document attachments, legal storage of
' invoices and related records, and standard outcome replies. Each class keeps its values in
' private backing fields and exposes them as data-member properties. Each setter stores a new
' value and raises PropertyChanged only when the value differs from the stored one. For strings
' and arrays the difference is by reference, and for the nullable year and the response type it is
' by value. StandardResponse is the shared base for three responses, each adding one array member,
' and its KnownType list lets the serializer accept those subclasses where a StandardResponse is
' declared. Option Strict Off permits implicit narrowing and late binding, while Option Explicit
' On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace DorvoRoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AttachmentDescriptionRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class AttachmentDescriptionRequest
        Inherits FatturaPaWS.DorvoRoWS.AttachmentIdentifier
        
        ''' <summary>
        ''' Marked optional so that a binary-formatted stream lacking this field still deserializes.
        ''' In that case the field stays Nothing instead of causing an exception.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NewDescriptionField As String
        
        '''<summary>
        '''Descrizione aggiornata dell'allegato documento da aggiornare
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NewDescription() As String
            Get
                ' Returns the stored reference as is; the getter makes no copy and applies no
                ' default, so callers may receive Nothing.
                Return Me.NewDescriptionField
            End Get
            Set
                ' The change check is by reference. A different String instance with the same text
                ' is still stored and still raises the event. Assigning the stored instance again,
                ' or Nothing over Nothing, does nothing.
                If (Object.ReferenceEquals(Me.NewDescriptionField, value) <> true) Then
                    Me.NewDescriptionField = value
                    ' RaisePropertyChanged is not declared in this class, so it comes from
                    ' AttachmentIdentifier. The event fires after the field is updated, so a
                    ' handler that reads NewDescription sees the new value.
                    Me.RaisePropertyChanged("NewDescription")
                End If
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LegalStorageRdV", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class LegalStorageRdV
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension bag out of binary serialization. The data contract
        ''' serializer reaches it only through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Stays Nothing when the element is absent from an incoming message, so readers must check
        ''' it before indexing or looping.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdsRdVField() As String
        
        ''' <summary>
        ''' Browsable(False) hides this from designer property grids. The serializer parks here any
        ''' elements it cannot map to a data member and writes them back when this object is
        ''' serialized again. A reply built from a received instance therefore keeps fields this
        ''' contract does not declare.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' No change check and no event here, because the bag is serializer bookkeeping
                ' rather than a bindable value.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without an explicit Name, the XML element takes the property's name. Without an Order,
        ''' members are written alphabetically.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdsRdV() As String()
            Get
                Return Me.IdsRdVField
            End Get
            Set
                ' Replacing the array raises the event, but changing its elements in place does
                ' not, because the reference stays the same. Code that edits items must assign a
                ' new array to notify listeners.
                If (Object.ReferenceEquals(Me.IdsRdVField, value) <> true) Then
                    Me.IdsRdVField = value
                    Me.RaisePropertyChanged("IdsRdV")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attach here. A Visual Basic subclass cannot raise an event declared in its
        ''' base, which is why RaisePropertyChanged below exists.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that subclasses can notify. RaiseEvent does nothing when no handler is
        ''' attached, so setters call it without checking, including while the serializer is filling
        ''' a new instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FileResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class FileResponse
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same role as in the other classes: excluded from binary serialization and filled by the
        ''' data contract serializer through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Raw file content. Over XML, the data contract serializer encodes a byte array as base64
        ''' text, so the message is larger than the byte count.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileField() As Byte
        
        ''' <summary>
        ''' Travels separately from File. Nothing here checks that the two are set together, so
        ''' either may be Nothing on its own.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FilenameField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Hands back the same bag the serializer stored, so copying it to another instance
                ' shares it rather than duplicating it.
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property File() As Byte()
            Get
                Return Me.FileField
            End Get
            Set
                ' Because the comparison is by reference, a new array with identical bytes still
                ' counts as a change. Writing into the existing buffer never raises the event.
                If (Object.ReferenceEquals(Me.FileField, value) <> true) Then
                    Me.FileField = value
                    Me.RaisePropertyChanged("File")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Alphabetical member order on the wire puts File before Filename.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Filename() As String
            Get
                Return Me.FilenameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FilenameField, value) <> true) Then
                    Me.FilenameField = value
                    ' The literal name must match the property exactly, or bound views listening
                    ' for Filename will not refresh.
                    Me.RaisePropertyChanged("Filename")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class declares its own copy of this helper and event, and this class shares no base
        ''' with the others except Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LegalStoragePdD", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class LegalStoragePdD
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in the other contracts, only the serializer-facing property touches this field.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Every scalar member in this class is a plain String with no format or length check. Any
        ''' text, an empty string or Nothing is accepted and sent unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryTaxCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryVatNumberField As String
        
        ''' <summary>
        ''' Attachment, invoice and outcome identifiers are kept in three separate arrays. Each may
        ''' be Nothing or empty independently of the others.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdsDocAttachmentField() As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdsDocInvoiceField() As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdsDocOutcomeField() As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TaxCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserLastnameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VatNumberField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Unlike the data members, this property has no DataMember attribute, so it is
                ' never written as an element of its own.
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CountryTaxCode() As String
            Get
                Return Me.CountryTaxCodeField
            End Get
            Set
                ' The setter pattern repeats for every member: compare by reference, store, then
                ' notify with the literal property name. Renaming a property without updating that
                ' string breaks notification silently.
                If (Object.ReferenceEquals(Me.CountryTaxCodeField, value) <> true) Then
                    Me.CountryTaxCodeField = value
                    Me.RaisePropertyChanged("CountryTaxCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CountryVatNumber() As String
            Get
                Return Me.CountryVatNumberField
            End Get
            Set
                ' Setting the same instance twice raises the event once; setting equal text from
                ' two separate sources may raise it twice.
                If (Object.ReferenceEquals(Me.CountryVatNumberField, value) <> true) Then
                    Me.CountryVatNumberField = value
                    Me.RaisePropertyChanged("CountryVatNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdsDocAttachment() As String()
            Get
                Return Me.IdsDocAttachmentField
            End Get
            Set
                ' Assigning an empty array in place of Nothing counts as a change, since the two
                ' are different references.
                If (Object.ReferenceEquals(Me.IdsDocAttachmentField, value) <> true) Then
                    Me.IdsDocAttachmentField = value
                    Me.RaisePropertyChanged("IdsDocAttachment")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdsDocInvoice() As String()
            Get
                Return Me.IdsDocInvoiceField
            End Get
            Set
                ' Sharing one array between two instances means an in-place edit shows up in both,
                ' with no event in either.
                If (Object.ReferenceEquals(Me.IdsDocInvoiceField, value) <> true) Then
                    Me.IdsDocInvoiceField = value
                    Me.RaisePropertyChanged("IdsDocInvoice")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdsDocOutcome() As String()
            Get
                Return Me.IdsDocOutcomeField
            End Get
            Set
                ' Same reference rule as the other identifier arrays; the order of identifiers is
                ' kept as given.
                If (Object.ReferenceEquals(Me.IdsDocOutcomeField, value) <> true) Then
                    Me.IdsDocOutcomeField = value
                    Me.RaisePropertyChanged("IdsDocOutcome")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TaxCode() As String
            Get
                Return Me.TaxCodeField
            End Get
            Set
                ' Text is compared by reference only, so case or whitespace differences are not
                ' normalized here.
                If (Object.ReferenceEquals(Me.TaxCodeField, value) <> true) Then
                    Me.TaxCodeField = value
                    Me.RaisePropertyChanged("TaxCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserLastname() As String
            Get
                Return Me.UserLastnameField
            End Get
            Set
                ' Stored exactly as assigned; no trimming or capitalization is applied.
                If (Object.ReferenceEquals(Me.UserLastnameField, value) <> true) Then
                    Me.UserLastnameField = value
                    Me.RaisePropertyChanged("UserLastname")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserName() As String
            Get
                Return Me.UserNameField
            End Get
            Set
                ' Distinct from UserLastname; both are optional and neither is required by the
                ' serializer.
                If (Object.ReferenceEquals(Me.UserNameField, value) <> true) Then
                    Me.UserNameField = value
                    Me.RaisePropertyChanged("UserName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VatNumber() As String
            Get
                Return Me.VatNumberField
            End Get
            Set
                ' Last member alphabetically, so it is written last within this class.
                If (Object.ReferenceEquals(Me.VatNumberField, value) <> true) Then
                    Me.VatNumberField = value
                    Me.RaisePropertyChanged("VatNumber")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is always Me, so a handler shared across instances can tell which object
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LegalStorageRequestPdd", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class LegalStorageRequestPdd
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds unknown elements for this request type on its own, separate from the similar
        ''' LegalStoragePdD.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryTaxCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryVatNumberField As String
        
        ''' <summary>
        ''' Email exists only in this request, alongside members it shares by name with
        ''' LegalStoragePdD. The two classes are unrelated types, so nothing here converts one into
        ''' the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailField As String
        
        ''' <summary>
        ''' Same three-array layout as LegalStoragePdD, with the same independence between the
        ''' arrays.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdsDocAttachmentField() As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdsDocInvoiceField() As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdsDocOutcomeField() As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TaxCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserLastnameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VatNumberField As String
        
        ''' <summary>
        ''' Nullable, so an omitted year stays Nothing instead of defaulting to zero. With
        ''' EmitDefaultValue left at its default, Nothing is still written, as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YearField As System.Nullable(Of Integer)
        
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
        Public Property CountryTaxCode() As String
            Get
                Return Me.CountryTaxCodeField
            End Get
            Set
                ' Same reference-based change check as the other String members.
                If (Object.ReferenceEquals(Me.CountryTaxCodeField, value) <> true) Then
                    Me.CountryTaxCodeField = value
                    Me.RaisePropertyChanged("CountryTaxCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CountryVatNumber() As String
            Get
                Return Me.CountryVatNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CountryVatNumberField, value) <> true) Then
                    Me.CountryVatNumberField = value
                    Me.RaisePropertyChanged("CountryVatNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Email() As String
            Get
                Return Me.EmailField
            End Get
            Set
                ' Assigning an empty string over Nothing raises the event, because they are
                ' different references.
                If (Object.ReferenceEquals(Me.EmailField, value) <> true) Then
                    Me.EmailField = value
                    Me.RaisePropertyChanged("Email")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdsDocAttachment() As String()
            Get
                Return Me.IdsDocAttachmentField
            End Get
            Set
                ' An in-place edit of the array is invisible to listeners; assign a new array to
                ' notify them.
                If (Object.ReferenceEquals(Me.IdsDocAttachmentField, value) <> true) Then
                    Me.IdsDocAttachmentField = value
                    Me.RaisePropertyChanged("IdsDocAttachment")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdsDocInvoice() As String()
            Get
                Return Me.IdsDocInvoiceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdsDocInvoiceField, value) <> true) Then
                    Me.IdsDocInvoiceField = value
                    Me.RaisePropertyChanged("IdsDocInvoice")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdsDocOutcome() As String()
            Get
                Return Me.IdsDocOutcomeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdsDocOutcomeField, value) <> true) Then
                    Me.IdsDocOutcomeField = value
                    Me.RaisePropertyChanged("IdsDocOutcome")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TaxCode() As String
            Get
                Return Me.TaxCodeField
            End Get
            Set
                ' Unrelated to the TaxCode in LegalStoragePdD except by name; each instance keeps
                ' its own value.
                If (Object.ReferenceEquals(Me.TaxCodeField, value) <> true) Then
                    Me.TaxCodeField = value
                    Me.RaisePropertyChanged("TaxCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserLastname() As String
            Get
                Return Me.UserLastnameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserLastnameField, value) <> true) Then
                    Me.UserLastnameField = value
                    Me.RaisePropertyChanged("UserLastname")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserName() As String
            Get
                Return Me.UserNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserNameField, value) <> true) Then
                    Me.UserNameField = value
                    Me.RaisePropertyChanged("UserName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VatNumber() As String
            Get
                Return Me.VatNumberField
            End Get
            Set
                ' The XML element name comes from the property, so renaming it changes the wire
                ' contract.
                If (Object.ReferenceEquals(Me.VatNumberField, value) <> true) Then
                    Me.VatNumberField = value
                    Me.RaisePropertyChanged("VatNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Year() As System.Nullable(Of Integer)
            Get
                ' Returns Nothing when no year was set or received; HasValue tells the two cases
                ' apart from a real value.
                Return Me.YearField
            End Get
            Set
                ' This check compares values, unlike the reference checks above. Nullable.Equals
                ' is True when both are Nothing or both hold the same number. Setting 7 and then 7
                ' again raises the event once, while Nothing to 7 or 7 to Nothing raises it each
                ' time.
                If (Me.YearField.Equals(value) <> true) Then
                    Me.YearField = value
                    Me.RaisePropertyChanged("Year")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new event-args object is built per call, even when only one property changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StandardResponse", [Namespace]:="http://service.example/FatturaPassivaPA/DTO/V1.0"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(GetRequestLegalStoragePddHistoryResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(GetServiceDeactivationStatusResponse)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(GetElectronicInvoiceLegalStorageCountersResponse)),  _
     System.SerializableAttribute()>  _
    Partial Public Class StandardResponse
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Lets a subclass received as a StandardResponse keep elements unknown to this contract.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' ErrorMessage and ResponseType together report the outcome. Nothing here ties a message
        ''' to a particular ResponseType value, and either may be set alone.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorMessageField As String
        
        ''' <summary>
        ''' As a value type, this field holds the enum's zero value when the element is missing, not
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResponseTypeField As ResponseType
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Subclasses inherit this one bag, so unknown elements from both base and subclass
                ' levels land in the same place.
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inherited by every derived response, so callers can read errors without knowing the
        ''' concrete type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorMessage() As String
            Get
                Return Me.ErrorMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ErrorMessageField, value) <> true) Then
                    Me.ErrorMessageField = value
                    Me.RaisePropertyChanged("ErrorMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ResponseType() As ResponseType
            Get
                Return Me.ResponseTypeField
            End Get
            Set
                ' The enum is compared by value through Equals, so assigning the current value
                ' again raises nothing.
                If (Me.ResponseTypeField.Equals(value) <> true) Then
                    Me.ResponseTypeField = value
                    Me.RaisePropertyChanged("ResponseType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Subclasses share this single event, and their added members notify through it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the caller's thread before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetRequestLegalStoragePddHistoryResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GetRequestLegalStoragePddHistoryResponse
        Inherits FatturaPaWS.DorvoRoWS.StandardResponse
        
        ''' <summary>
        ''' Adds the History array to the members inherited from StandardResponse. On the wire the
        ''' serializer writes the base members first, then this one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HistoryField() As RequestLegalStorageHistory
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property History() As RequestLegalStorageHistory()
            Get
                Return Me.HistoryField
            End Get
            Set
                ' Notifies through StandardResponse's protected helper, because the inherited
                ' event cannot be raised directly from a subclass.
                If (Object.ReferenceEquals(Me.HistoryField, value) <> true) Then
                    Me.HistoryField = value
                    Me.RaisePropertyChanged("History")
                End If
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetServiceDeactivationStatusResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GetServiceDeactivationStatusResponse
        Inherits FatturaPaWS.DorvoRoWS.StandardResponse
        
        ''' <summary>
        ''' Holds this response's items. The counters response also names its member Data but uses a
        ''' different item type, so the two are told apart by their contract type names, not by the
        ''' member name.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataField() As GetServiceDeactivationStatusResponseItem
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Data() As GetServiceDeactivationStatusResponseItem()
            Get
                Return Me.DataField
            End Get
            Set
                ' Same reference rule as the other arrays: only a new array reference raises the
                ' event.
                If (Object.ReferenceEquals(Me.DataField, value) <> true) Then
                    Me.DataField = value
                    Me.RaisePropertyChanged("Data")
                End If
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetElectronicInvoiceLegalStorageCountersResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GetElectronicInvoiceLegalStorageCountersResponse
        Inherits FatturaPaWS.DorvoRoWS.StandardResponse
        
        ''' <summary>
        ''' Stays Nothing if the element is absent, even when ResponseType reports success, so check
        ''' it before use.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataField() As GetElectronicInvoiceLegalStorageCountersResponseItem
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Data() As GetElectronicInvoiceLegalStorageCountersResponseItem()
            Get
                Return Me.DataField
            End Get
            Set
                ' An empty array and Nothing are different references, so switching between them
                ' raises the event even though neither holds any items.
                If (Object.ReferenceEquals(Me.DataField, value) <> true) Then
                    Me.DataField = value
                    Me.RaisePropertyChanged("Data")
                End If
            End Set
        End Property
    End Class
    
End Namespace
