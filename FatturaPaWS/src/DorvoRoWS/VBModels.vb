' Declares six serializable data contracts exchanged through DataContractSerializer: a condition
' of Date values, an invoice object paired with a byte payload, a value/description pair of
' strings, and an upload result with its per-file entries and numeric limits. Each class keeps
' private backing fields behind public data-member properties. Every data-member setter compares
' the incoming value with the stored one and, only on a change, stores it and calls the class's
' own RaisePropertyChanged, which raises PropertyChanged for bound listeners. Each class also
' exposes an ExtensionData bag, so XML elements the contract does not recognise survive a
' read-then-write round trip. Option Strict and Option Explicit forbid implicit narrowing
' conversions and undeclared variables throughout.
Option Strict On
Option Explicit On


Namespace DorvoRoWS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BasicConditionOfDateTime", [Namespace]:="http://invoice-provider.example/FatturaPassivaPA/DTO/V1.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(NumberConditionOfDateTime))>  _
    Partial Public Class BasicConditionOfDateTime
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements the contract did not recognise on read. DataContractSerializer fills
        ''' and rewrites this bag through the IExtensibleDataObject interface, and NonSerialized
        ''' keeps it out of formatter-based serialization. DebuggerStepThrough on the class makes
        ''' the debugger step over all of these accessors.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization of a stream that lacks this field
        ''' succeed and leave the field at its default. The same applies to every field marked this
        ''' way below. Between stays Nothing until it is assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BetweenField() As Date
        
        ''' <summary>
        ''' This Date is not nullable, so when unset it holds Date.MinValue. Its data member keeps
        ''' the default EmitDefaultValue, so it is still written with that value. The same holds for
        ''' all six plain Date conditions in this class, and a reader cannot tell an unset condition
        ''' from an explicit Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GreaterThanField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GreaterThanOrEqualField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsEqualField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsNotEqualField As Date
        
        ''' <summary>
        ''' This is the only nullable condition in the class. Nothing is distinct from False, and
        ''' with the default EmitDefaultValue an unset value is written as a nil element rather than
        ''' omitted.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsNullField? As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LessThanField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LessThanOrEqualField As Date
        
        ''' <summary>
        ''' Browsable(False) hides the bag from property grids and designers. Unlike every
        ''' data-member setter, this setter assigns without raising PropertyChanged.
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
        ''' No data member sets Name or Order. Each element is therefore named after its property,
        ''' and DataContractSerializer writes the members in alphabetical order, so renaming a
        ''' property changes both its wire name and its position.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Between() As Date()
            Get
                ' Returns the stored array itself. Changing its elements through the returned
                ' reference alters this condition without any notification.
                Return Me.BetweenField
            End Get
            Set
                ' Arrays are compared by reference. Assigning a new array holding the same dates
                ' still counts as a change and raises the event.
                If (Object.ReferenceEquals(Me.BetweenField, value) <> true) Then
                    Me.BetweenField = value
                    ' This literal must match the property name exactly, because listeners
                    ' identify the changed property by the string. A misspelling would compile but
                    ' leave bindings stale.
                    Me.RaisePropertyChanged("Between")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GreaterThan() As Date
            Get
                Return Me.GreaterThanField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind. Example: the stored value is
                ' Local and an assignment carries the same tick count marked Utc. Equals returns
                ' True, so the field keeps its Local value and no event fires.
                If (Me.GreaterThanField.Equals(value) <> true) Then
                    Me.GreaterThanField = value
                    Me.RaisePropertyChanged("GreaterThan")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GreaterThanOrEqual() As Date
            Get
                Return Me.GreaterThanOrEqualField
            End Get
            Set
                If (Me.GreaterThanOrEqualField.Equals(value) <> true) Then
                    Me.GreaterThanOrEqualField = value
                    Me.RaisePropertyChanged("GreaterThanOrEqual")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsEqual() As Date
            Get
                Return Me.IsEqualField
            End Get
            Set
                If (Me.IsEqualField.Equals(value) <> true) Then
                    Me.IsEqualField = value
                    Me.RaisePropertyChanged("IsEqual")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsNotEqual() As Date
            Get
                Return Me.IsNotEqualField
            End Get
            Set
                ' Same tick-only comparison as the other Date conditions. A change in Kind alone
                ' is neither stored nor announced.
                If (Me.IsNotEqualField.Equals(value) <> true) Then
                    Me.IsNotEqualField = value
                    Me.RaisePropertyChanged("IsNotEqual")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsNull() As Boolean?
            Get
                Return Me.IsNullField
            End Get
            Set
                ' On a Boolean? field, Equals is True when both sides are Nothing or both hold the
                ' same value. Example: stored Nothing and assigned False differ, so the field
                ' updates and the event fires. Assigning Nothing to a field that is already
                ' Nothing does nothing.
                If (Me.IsNullField.Equals(value) <> true) Then
                    Me.IsNullField = value
                    Me.RaisePropertyChanged("IsNull")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LessThan() As Date
            Get
                Return Me.LessThanField
            End Get
            Set
                If (Me.LessThanField.Equals(value) <> true) Then
                    Me.LessThanField = value
                    Me.RaisePropertyChanged("LessThan")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LessThanOrEqual() As Date
            Get
                Return Me.LessThanOrEqualField
            End Get
            Set
                If (Me.LessThanOrEqualField.Equals(value) <> true) Then
                    Me.LessThanOrEqualField = value
                    Me.RaisePropertyChanged("LessThanOrEqual")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every data-member setter of the class. It is Protected so that derived types
        ''' and other partial parts can raise the event for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first. If another thread removes the last handler
            ' between the test and the call, the invocation still uses the non-null copy.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the call is skipped, so setters behave the same when nothing is
            ' bound.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Fattura", [Namespace]:="http://invoice-provider.example/FatturaPassivaPA/DTO/V1.0"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Fattura
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Pairs a DatiFattura object with a byte payload. As in every class here, elements this
        ''' contract does not know land in this bag.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DatiFatturaField As DatiFattura
        
        ''' <summary>
        ''' DataContractSerializer writes a byte array as one base64 text element, which enlarges
        ''' the payload by about a third. For example, 300 bytes become 400 characters.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileFatturaField() As Byte
        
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
        Public Property DatiFattura() As DatiFattura
            Get
                Return Me.DatiFatturaField
            End Get
            Set
                ' DatiFattura is compared by identity. Assigning an equal but distinct instance
                ' raises the event, while editing members of the instance already held raises
                ' nothing on Fattura.
                If (Object.ReferenceEquals(Me.DatiFatturaField, value) <> true) Then
                    Me.DatiFatturaField = value
                    Me.RaisePropertyChanged("DatiFattura")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileFattura() As Byte()
            Get
                ' Hands out the stored byte array itself. Writing into it changes what will be
                ' serialized without raising PropertyChanged.
                Return Me.FileFatturaField
            End Get
            Set
                ' Uses the same identity rule as DatiFattura. Assigning Nothing when the field is
                ' already Nothing counts as unchanged.
                If (Object.ReferenceEquals(Me.FileFatturaField, value) <> true) Then
                    Me.FileFatturaField = value
                    Me.RaisePropertyChanged("FileFattura")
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ElectronicInvoiceState", [Namespace]:="http://invoice-provider.example/FatturaPassivaPA/DTO/V1.0"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ElectronicInvoiceState
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A plain pair of strings. Both default to Nothing and are written as nil elements until
        ''' they are set.
        ''' </summary>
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
                ' Strings are compared by reference here, not by text. A string built at run time
                ' with the same text as the stored one is a different reference, so it is stored
                ' and the event fires even though the text is unchanged.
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
                ' Inside this setter, value names the setter's parameter, which shadows the Value
                ' property of the same name because VB is case-insensitive. The comparison is
                ' against the incoming text.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PassiveInvoiceUploadResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class PassiveInvoiceUploadResponse
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Contract for an upload result, declared in a different XML namespace from the three
        ''' classes above. Its elements, and those of the two classes below, are qualified by that
        ''' namespace on the wire.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorMessageField As String
        
        ''' <summary>
        ''' A per-file detail array. Nothing is written as a nil element and an empty array as an
        ''' empty element, so readers must handle both.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileDataField() As PassiveInvoiceUploadDto
        
        ''' <summary>
        ''' An enum field. Until it is set, it holds the enum's zero value, which is written like
        ''' any assigned value, so an untouched response still carries an OutCome.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OutComeField As ePassiveInvoiceUploadState
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OutComeDescriptionField As String
        
        ''' <summary>
        ''' Nullable, so an absent identifier is represented by Nothing rather than by any Guid
        ''' value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UploadIdField? As Guid
        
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
        Public Property ErrorMessage() As String
            Get
                Return Me.ErrorMessageField
            End Get
            Set
                ' Uses the same reference test as the other string setters. Reassigning the very
                ' same string instance is ignored.
                If (Object.ReferenceEquals(Me.ErrorMessageField, value) <> true) Then
                    Me.ErrorMessageField = value
                    Me.RaisePropertyChanged("ErrorMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileData() As PassiveInvoiceUploadDto()
            Get
                Return Me.FileDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileDataField, value) <> true) Then
                    Me.FileDataField = value
                    Me.RaisePropertyChanged("FileData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OutCome() As ePassiveInvoiceUploadState
            Get
                Return Me.OutComeField
            End Get
            Set
                ' Enum Equals compares underlying values. Reassigning the outcome already held
                ' raises nothing, and any different member fires the event once.
                If (Me.OutComeField.Equals(value) <> true) Then
                    Me.OutComeField = value
                    Me.RaisePropertyChanged("OutCome")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OutComeDescription() As String
            Get
                Return Me.OutComeDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OutComeDescriptionField, value) <> true) Then
                    Me.OutComeDescriptionField = value
                    Me.RaisePropertyChanged("OutComeDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UploadId() As Guid?
            Get
                Return Me.UploadIdField
            End Get
            Set
                ' Nullable Equals is True for two Nothings or two equal Guids. Only a real change,
                ' including a change to or from Nothing, stores the value and raises UploadId.
                If (Me.UploadIdField.Equals(value) <> true) Then
                    Me.UploadIdField = value
                    Me.RaisePropertyChanged("UploadId")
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PassiveInvoiceUploadDto", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class PassiveInvoiceUploadDto
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One entry per file in an upload. It mixes nullable dates and a nullable Long, which stay
        ''' Nothing until set, with strings and a non-nullable outcome.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Unlike the plain Date conditions of BasicConditionOfDateTime, this date is nullable. An
        ''' unset value is Nothing and goes out as a nil element, not as Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndImportDateField? As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSdiField? As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InvoiceFileNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MetaDatoFileNameField As String
        
        ''' <summary>
        ''' Uses the same enum type as PassiveInvoiceUploadResponse.OutCome, so one set of states
        ''' serves both the response and each of its entries.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OutComeField As ePassiveInvoiceUploadState
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OutComeDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StartUploadDateField? As Date
        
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
        Public Property EndImportDate() As Date?
            Get
                Return Me.EndImportDateField
            End Get
            Set
                ' Nullable Equals boxes the argument before comparing. Example: stored Nothing and
                ' assigned a date differ, so the field updates and EndImportDate is raised.
                ' Assigning the same date again is ignored, whatever its Kind.
                If (Me.EndImportDateField.Equals(value) <> true) Then
                    Me.EndImportDateField = value
                    Me.RaisePropertyChanged("EndImportDate")
                End If
            End Set
        End Property
        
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
        Public Property IdSdi() As Long?
            Get
                Return Me.IdSdiField
            End Get
            Set
                ' Long? comparison. Example: stored 42 and assigned 42 are equal, so no event
                ' fires. Stored 42 and assigned Nothing differ, so the field becomes Nothing and
                ' IdSdi is raised.
                If (Me.IdSdiField.Equals(value) <> true) Then
                    Me.IdSdiField = value
                    Me.RaisePropertyChanged("IdSdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InvoiceFileName() As String
            Get
                Return Me.InvoiceFileNameField
            End Get
            Set
                ' File names are stored exactly as given. No check for Nothing, empty text or path
                ' characters happens here.
                If (Object.ReferenceEquals(Me.InvoiceFileNameField, value) <> true) Then
                    Me.InvoiceFileNameField = value
                    Me.RaisePropertyChanged("InvoiceFileName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MetaDatoFileName() As String
            Get
                Return Me.MetaDatoFileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MetaDatoFileNameField, value) <> true) Then
                    Me.MetaDatoFileNameField = value
                    Me.RaisePropertyChanged("MetaDatoFileName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OutCome() As ePassiveInvoiceUploadState
            Get
                Return Me.OutComeField
            End Get
            Set
                If (Me.OutComeField.Equals(value) <> true) Then
                    Me.OutComeField = value
                    Me.RaisePropertyChanged("OutCome")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OutComeDescription() As String
            Get
                Return Me.OutComeDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OutComeDescriptionField, value) <> true) Then
                    Me.OutComeDescriptionField = value
                    Me.RaisePropertyChanged("OutComeDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StartUploadDate() As Date?
            Get
                Return Me.StartUploadDateField
            End Get
            Set
                ' Uses the same nullable comparison as EndImportDate. Nothing to Nothing is
                ' ignored, and Nothing to a date fires StartUploadDate.
                If (Me.StartUploadDateField.Equals(value) <> true) Then
                    Me.StartUploadDateField = value
                    Me.RaisePropertyChanged("StartUploadDate")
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PassiveInvoiceUploadLimit", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class PassiveInvoiceUploadLimit
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Two optional numeric limits. Nothing in either means no value was supplied, and no
        ''' default is substituted here.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MaxFilesCountField? As Integer
        
        ''' <summary>
        ''' Declared as Long? rather than Integer?, so the figure is not limited to the Integer
        ''' range. No range check is made, so zero or negative values are stored as given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MaxZipSizeKBField? As Long
        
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
        Public Property MaxFilesCount() As Integer?
            Get
                Return Me.MaxFilesCountField
            End Get
            Set
                ' Integer? comparison. Example: stored Nothing, assigned 10: the values differ, so
                ' 10 is stored and the event is raised. Assigning 10 again is then ignored.
                If (Me.MaxFilesCountField.Equals(value) <> true) Then
                    Me.MaxFilesCountField = value
                    Me.RaisePropertyChanged("MaxFilesCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MaxZipSizeKB() As Long?
            Get
                Return Me.MaxZipSizeKBField
            End Get
            Set
                If (Me.MaxZipSizeKBField.Equals(value) <> true) Then
                    Me.MaxZipSizeKBField = value
                    Me.RaisePropertyChanged("MaxZipSizeKB")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that called the setter. A slow or
                ' throwing handler therefore delays the setter or makes it fail after the new
                ' value has already been stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
