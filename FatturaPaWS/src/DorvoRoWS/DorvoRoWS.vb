' Defines the data contracts for a request that queries invoices by filter, and the condition
' objects that request carries. GetFattureRequest holds plain filter values (date pairs, strings,
' enums) next to condition objects, each a small set of operators such as IsEqual, Between or In
' that a caller fills in and assigns. Condition types build up in layers: BasicConditionOfString,
' then NumberConditionOfString, then StringCondition, and BasicConditionOfLong, then
' NumberConditionOfLong. Each layer adds operators and notifies through the base class's protected
' RaisePropertyChanged. Every setter assigns and raises PropertyChanged only when its change test
' fails, and every DataMember property is written on serialization, including unset ones.
Imports System.Runtime.Serialization

Namespace DorvoRoWS

    ''' <summary>
    ''' Top-level request contract. The Name and Namespace in DataContractAttribute, not the class
    ''' name, are what the XML carries, so they must match the service's contract exactly.
    ''' DataContractSerializer uses the DataMember properties. The Serializable mark serves
    ''' formatter-based serialization, which works on the fields and their OptionalField marks.
    ''' Fields split into plain values, compared with Equals, and condition objects or strings,
    ''' compared by reference, and that split decides when PropertyChanged fires.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetFattureRequest", [Namespace]:="http://2csolution.it/FatturaPassivaPA/DTO/V1.0")>  _
    Public Class GetFattureRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML members the serializer did not recognise on read, so they are written back on
        ''' the next data contract serialization. NonSerialized keeps it out of formatter-based
        ''' serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization succeed when a stream lacks the field
        ''' and leave it at its default. For each Nullable(Of Date) here the default is Nothing, a
        ''' state distinct from any date.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataFineField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataInizioField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' DataRegistrazioneInizio and DataRegistrazioneFine form a separate start/end pair from
        ''' DataInizio/DataFine and DataProtocolloInizio/DataProtocolloFine. Each of the three pairs
        ''' is set and notified independently.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataProtocolloFineField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataProtocolloInizioField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataRegistrazioneFineField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataRegistrazioneInizioField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Condition fields are reference types and start as Nothing. Because this one is typed
        ''' NumberConditionOfString, a StringCondition instance may also be stored here, and the
        ''' KnownType list on NumberConditionOfString makes that instance deserializable.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentTypeField As NumberConditionOfString
        
        ''' <summary>
        ''' Unlike the condition-typed members, this and the other String fields are bare values
        ''' with no operator object, so each expresses a single value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ElectronicInvoiceOutcomeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ElectronicInvoiceStateField As NumberConditionOfString
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FilenameInvoiceField As StringCondition
        
        ''' <summary>
        ''' The only Long-based condition in the request. Its comparison operators come from
        ''' BasicConditionOfLong, whose non-nullable bounds are sent as 0 when unset.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSdiField As NumberConditionOfLong
        
        ''' <summary>
        ''' Date condition. Its In list is declared on NumberConditionOfDateTime and its other
        ''' operators are inherited from that class's base.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InvoiceDateField As NumberConditionOfDateTime
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InvoiceNumberField As StringCondition
        
        ''' <summary>
        ''' NumeroProtocollo, NumeroRegistrazione, Sezionale and StateDataProcessing are all plain
        ''' strings compared by reference in their setters.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumeroProtocolloField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumeroRegistrazioneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SenderFiscalCodeField As StringCondition
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SenderNameField As StringCondition
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SenderVatField As StringCondition
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SezionaleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StateDataProcessingField As String
        
        ''' <summary>
        ''' Nullable enum. Nothing is a state separate from every enum member, and it is what a
        ''' newly created request holds here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatoArchiviazioneField As System.Nullable(Of StatoArchiviazioneEnum)
        
        ''' <summary>
        ''' Same nullable pattern as StatoArchiviazione, so StatoEsiti can also be left as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatoEsitiField As System.Nullable(Of StatoEsitiEnum)
        
        ''' <summary>
        ''' StatoProtocollo and StatoRegistrazione are not Nullable, so a new request holds each
        ''' enum's zero value and serializes it. These two can never be left unset, only set to some
        ''' member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatoProtocolloField As StatoProtocolloEnum
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatoRegistrazioneField As StatoRegistrazioneEnum
        
        ''' <summary>
        ''' Typed NumberConditionOfString like DocumentType and ElectronicInvoiceState, so it offers
        ''' comparisons plus In but not Contains or StartsWith, unless a StringCondition is
        ''' assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransmissionFormatField As NumberConditionOfString
        
        ''' <summary>
        ''' Backing store for IExtensibleDataObject, read and written by the serializer itself. The
        ''' setter raises no PropertyChanged because this is not a data member.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Name on DataMemberAttribute, the XML element name is the property name.
        ''' DataContractSerializer orders members alphabetically, with base-class members first.
        ''' Renaming a property therefore changes both its element name and its position in the
        ''' message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataFine() As System.Nullable(Of Date)
            Get
                Return Me.DataFineField
            End Get
            Set
                ' Nullable(Of Date).Equals treats two Nothing values as equal and compares the
                ' dates when both have values. Setting Nothing on a fresh request raises nothing.
                ' Setting a date and then the same date again raises DataFine exactly once.
                If (Me.DataFineField.Equals(value) <> true) Then
                    Me.DataFineField = value
                    ' Assigning before raising lets handlers read the new value back through the
                    ' getter.
                    Me.RaisePropertyChanged("DataFine")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataInizio() As System.Nullable(Of Date)
            Get
                Return Me.DataInizioField
            End Get
            Set
                ' Neither this setter nor DataFine's looks at the other field, so the pair is
                ' stored in whatever order the caller gives.
                If (Me.DataInizioField.Equals(value) <> true) Then
                    Me.DataInizioField = value
                    Me.RaisePropertyChanged("DataInizio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataProtocolloFine() As System.Nullable(Of Date)
            Get
                Return Me.DataProtocolloFineField
            End Get
            Set
                If (Me.DataProtocolloFineField.Equals(value) <> true) Then
                    Me.DataProtocolloFineField = value
                    Me.RaisePropertyChanged("DataProtocolloFine")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataProtocolloInizio() As System.Nullable(Of Date)
            Get
                Return Me.DataProtocolloInizioField
            End Get
            Set
                ' Same Nullable comparison as DataFine. Moving from a date to Nothing counts as a
                ' change and raises DataProtocolloInizio.
                If (Me.DataProtocolloInizioField.Equals(value) <> true) Then
                    Me.DataProtocolloInizioField = value
                    Me.RaisePropertyChanged("DataProtocolloInizio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataRegistrazioneFine() As System.Nullable(Of Date)
            Get
                Return Me.DataRegistrazioneFineField
            End Get
            Set
                If (Me.DataRegistrazioneFineField.Equals(value) <> true) Then
                    Me.DataRegistrazioneFineField = value
                    Me.RaisePropertyChanged("DataRegistrazioneFine")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataRegistrazioneInizio() As System.Nullable(Of Date)
            Get
                Return Me.DataRegistrazioneInizioField
            End Get
            Set
                If (Me.DataRegistrazioneInizioField.Equals(value) <> true) Then
                    Me.DataRegistrazioneInizioField = value
                    Me.RaisePropertyChanged("DataRegistrazioneInizio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentType() As NumberConditionOfString
            Get
                Return Me.DocumentTypeField
            End Get
            Set
                ' ReferenceEquals is an identity test. Reassigning the same condition instance
                ' raises nothing. Editing properties of the condition held here raises that
                ' condition's own PropertyChanged, not this request's.
                If (Object.ReferenceEquals(Me.DocumentTypeField, value) <> true) Then
                    Me.DocumentTypeField = value
                    Me.RaisePropertyChanged("DocumentType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ElectronicInvoiceOutcome() As String
            Get
                Return Me.ElectronicInvoiceOutcomeField
            End Get
            Set
                ' For strings this is also identity, not text equality. Assigning a string built
                ' at run time whose text equals the current one passes a different reference, so
                ' the field is overwritten and ElectronicInvoiceOutcome is raised again. Passing
                ' the very same instance raises nothing.
                If (Object.ReferenceEquals(Me.ElectronicInvoiceOutcomeField, value) <> true) Then
                    Me.ElectronicInvoiceOutcomeField = value
                    Me.RaisePropertyChanged("ElectronicInvoiceOutcome")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ElectronicInvoiceState() As NumberConditionOfString
            Get
                Return Me.ElectronicInvoiceStateField
            End Get
            Set
                ' Assigning Nothing over a held condition is a change and raises
                ' ElectronicInvoiceState. Assigning Nothing when the field is already Nothing is
                ' not, since both references are null.
                If (Object.ReferenceEquals(Me.ElectronicInvoiceStateField, value) <> true) Then
                    Me.ElectronicInvoiceStateField = value
                    Me.RaisePropertyChanged("ElectronicInvoiceState")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FilenameInvoice() As StringCondition
            Get
                Return Me.FilenameInvoiceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FilenameInvoiceField, value) <> true) Then
                    Me.FilenameInvoiceField = value
                    Me.RaisePropertyChanged("FilenameInvoice")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Typed NumberConditionOfLong, so IdSdi offers the Long comparisons, Between and In.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSdi() As NumberConditionOfLong
            Get
                Return Me.IdSdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdSdiField, value) <> true) Then
                    Me.IdSdiField = value
                    Me.RaisePropertyChanged("IdSdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InvoiceDate() As NumberConditionOfDateTime
            Get
                Return Me.InvoiceDateField
            End Get
            Set
                ' Identity test as for the other conditions. Replacing the held
                ' NumberConditionOfDateTime with a new instance holding equal values still raises
                ' InvoiceDate.
                If (Object.ReferenceEquals(Me.InvoiceDateField, value) <> true) Then
                    Me.InvoiceDateField = value
                    Me.RaisePropertyChanged("InvoiceDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InvoiceNumber() As StringCondition
            Get
                Return Me.InvoiceNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.InvoiceNumberField, value) <> true) Then
                    Me.InvoiceNumberField = value
                    Me.RaisePropertyChanged("InvoiceNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumeroProtocollo() As String
            Get
                Return Me.NumeroProtocolloField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NumeroProtocolloField, value) <> true) Then
                    Me.NumeroProtocolloField = value
                    Me.RaisePropertyChanged("NumeroProtocollo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumeroRegistrazione() As String
            Get
                Return Me.NumeroRegistrazioneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NumeroRegistrazioneField, value) <> true) Then
                    Me.NumeroRegistrazioneField = value
                    Me.RaisePropertyChanged("NumeroRegistrazione")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' StringCondition carries the fullest set of string operators. The comparisons, IsNull and
        ''' Between come from BasicConditionOfString, In from NumberConditionOfString, and Contains
        ''' and StartsWith from StringCondition itself.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SenderFiscalCode() As StringCondition
            Get
                Return Me.SenderFiscalCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SenderFiscalCodeField, value) <> true) Then
                    Me.SenderFiscalCodeField = value
                    Me.RaisePropertyChanged("SenderFiscalCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SenderName() As StringCondition
            Get
                Return Me.SenderNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SenderNameField, value) <> true) Then
                    Me.SenderNameField = value
                    Me.RaisePropertyChanged("SenderName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SenderVat() As StringCondition
            Get
                Return Me.SenderVatField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SenderVatField, value) <> true) Then
                    ' SenderFiscalCode, SenderName and SenderVat are separate condition objects.
                    ' Sharing one instance between them makes a later edit to it appear in all
                    ' three.
                    Me.SenderVatField = value
                    Me.RaisePropertyChanged("SenderVat")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sezionale() As String
            Get
                Return Me.SezionaleField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SezionaleField, value) <> true) Then
                    Me.SezionaleField = value
                    Me.RaisePropertyChanged("Sezionale")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StateDataProcessing() As String
            Get
                Return Me.StateDataProcessingField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StateDataProcessingField, value) <> true) Then
                    Me.StateDataProcessingField = value
                    Me.RaisePropertyChanged("StateDataProcessing")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatoArchiviazione() As System.Nullable(Of StatoArchiviazioneEnum)
            Get
                Return Me.StatoArchiviazioneField
            End Get
            Set
                ' Nothing against a member, or two different members, compare unequal and raise
                ' StatoArchiviazione. Two Nothing values compare equal and raise nothing.
                If (Me.StatoArchiviazioneField.Equals(value) <> true) Then
                    Me.StatoArchiviazioneField = value
                    Me.RaisePropertyChanged("StatoArchiviazione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatoEsiti() As System.Nullable(Of StatoEsitiEnum)
            Get
                Return Me.StatoEsitiField
            End Get
            Set
                ' Same three-way behaviour as StatoArchiviazione: Nothing, or any member of
                ' StatoEsitiEnum.
                If (Me.StatoEsitiField.Equals(value) <> true) Then
                    Me.StatoEsitiField = value
                    Me.RaisePropertyChanged("StatoEsiti")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatoProtocollo() As StatoProtocolloEnum
            Get
                Return Me.StatoProtocolloField
            End Get
            Set
                ' Equals on an enum compares the underlying values, so setting the current member
                ' again is ignored. On a fresh request, setting the zero-valued member raises
                ' nothing because the field already holds it.
                If (Me.StatoProtocolloField.Equals(value) <> true) Then
                    Me.StatoProtocolloField = value
                    Me.RaisePropertyChanged("StatoProtocollo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatoRegistrazione() As StatoRegistrazioneEnum
            Get
                Return Me.StatoRegistrazioneField
            End Get
            Set
                ' As with StatoProtocollo, the first notification on a new request comes only from
                ' setting a member other than the zero value.
                If (Me.StatoRegistrazioneField.Equals(value) <> true) Then
                    Me.StatoRegistrazioneField = value
                    Me.RaisePropertyChanged("StatoRegistrazione")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransmissionFormat() As NumberConditionOfString
            Get
                Return Me.TransmissionFormatField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TransmissionFormatField, value) <> true) Then
                    Me.TransmissionFormatField = value
                    Me.RaisePropertyChanged("TransmissionFormat")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised through RaisePropertyChanged for each changed data member. With no subscribers,
        ''' RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event synchronously on the caller's thread, inside the setter, so a handler
        ''' that throws makes the property assignment throw after the field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds the In operator to the string comparisons. KnownType on StringCondition lets a
    ''' StringCondition stored in a member typed NumberConditionOfString, such as DocumentType,
    ''' deserialize as that subtype.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="NumberConditionOfString", [Namespace]:="http://2csolution.it/FatturaPassivaPA/DTO/V1.0"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StringCondition))>  _
    Public Class NumberConditionOfString
        Inherits BasicConditionOfString
        
        ''' <summary>
        ''' OptionalField keeps formatter-based streams without an In list readable, and leaves the
        ''' field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InField() As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property [In]() As String()
            Get
                Return Me.InField
            End Get
            Set
                ' Compared by reference. Replacing the array raises In, but changing its elements
                ' in place raises nothing, and serialization writes whatever the array holds at
                ' that moment.
                If (Object.ReferenceEquals(Me.InField, value) <> true) Then
                    Me.InField = value
                    ' Calls the protected helper on BasicConditionOfString, because a derived
                    ' Visual Basic class cannot raise its base class's event directly.
                    Me.RaisePropertyChanged("In")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Most specific string condition, used for FilenameInvoice, InvoiceNumber and the Sender*
    ''' filters. Its contract name is what identifies the subtype in the XML, so it must match what
    ''' the service expects.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StringCondition", [Namespace]:="http://2csolution.it/FatturaPassivaPA/DTO/V1.0")>  _
    Public Class StringCondition
        Inherits NumberConditionOfString
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ContainsField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StartsWithField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Contains() As String
            Get
                Return Me.ContainsField
            End Get
            Set
                ' Contains and StartsWith are separate fields. Both can be set on one condition
                ' alongside every inherited operator, and nothing here makes them exclusive.
                If (Object.ReferenceEquals(Me.ContainsField, value) <> true) Then
                    Me.ContainsField = value
                    Me.RaisePropertyChanged("Contains")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StartsWith() As String
            Get
                Return Me.StartsWithField
            End Get
            Set
                ' Identity test on strings, as in the other string setters.
                If (Object.ReferenceEquals(Me.StartsWithField, value) <> true) Then
                    Me.StartsWithField = value
                    Me.RaisePropertyChanged("StartsWith")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Long counterpart of NumberConditionOfString. It adds only the In list to
    ''' BasicConditionOfLong.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="NumberConditionOfLong", [Namespace]:="http://2csolution.it/FatturaPassivaPA/DTO/V1.0")>  _
    Public Class NumberConditionOfLong
        Inherits BasicConditionOfLong
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InField() As Long
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property [In]() As Long()
            Get
                Return Me.InField
            End Get
            Set
                ' Replacing the Long array raises In. Writing into its elements does not.
                If (Object.ReferenceEquals(Me.InField, value) <> true) Then
                    Me.InField = value
                    Me.RaisePropertyChanged("In")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Date counterpart of the In layer. Its RaisePropertyChanged is inherited from
    ''' BasicConditionOfDateTime.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="NumberConditionOfDateTime", [Namespace]:="http://2csolution.it/FatturaPassivaPA/DTO/V1.0")>  _
    Public Class NumberConditionOfDateTime
        Inherits BasicConditionOfDateTime
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InField() As Date
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property [In]() As Date()
            Get
                Return Me.InField
            End Get
            Set
                ' Same array identity rule as the String and Long In properties.
                If (Object.ReferenceEquals(Me.InField, value) <> true) Then
                    Me.InField = value
                    Me.RaisePropertyChanged("In")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Root of the string condition chain. It holds the comparison operators as strings, the IsNull
    ''' flag and the extension data. Both derived types are listed as KnownType, so an instance of
    ''' either can travel where a BasicConditionOfString is declared.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BasicConditionOfString", [Namespace]:="http://2csolution.it/FatturaPassivaPA/DTO/V1.0"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(NumberConditionOfString)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(StringCondition))>  _
    Public Class BasicConditionOfString
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same unknown-member store as on GetFattureRequest, kept per condition object so each one
        ''' round-trips its own extra XML.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Between holds its range as an array. This class checks neither its length nor its order.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BetweenField() As String
        
        ''' <summary>
        ''' Bounds are strings, so this class imposes no ordering on them. An unset bound is
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GreaterThanField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GreaterThanOrEqualField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsEqualField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsNotEqualField As String
        
        ''' <summary>
        ''' Nullable(Of Boolean) gives three states: Nothing, True and False. An unset IsNull is
        ''' therefore distinguishable from False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsNullField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LessThanField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LessThanOrEqualField As String
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Between() As String()
            Get
                Return Me.BetweenField
            End Get
            Set
                ' Array identity test: assigning a new array with the same elements still raises
                ' Between.
                If (Object.ReferenceEquals(Me.BetweenField, value) <> true) Then
                    Me.BetweenField = value
                    Me.RaisePropertyChanged("Between")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GreaterThan() As String
            Get
                Return Me.GreaterThanField
            End Get
            Set
                ' Every String bound here uses ReferenceEquals, so assigning Nothing to clear a
                ' bound raises the event only if a value was set.
                If (Object.ReferenceEquals(Me.GreaterThanField, value) <> true) Then
                    Me.GreaterThanField = value
                    Me.RaisePropertyChanged("GreaterThan")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GreaterThanOrEqual() As String
            Get
                Return Me.GreaterThanOrEqualField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GreaterThanOrEqualField, value) <> true) Then
                    Me.GreaterThanOrEqualField = value
                    Me.RaisePropertyChanged("GreaterThanOrEqual")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsEqual() As String
            Get
                Return Me.IsEqualField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IsEqualField, value) <> true) Then
                    Me.IsEqualField = value
                    Me.RaisePropertyChanged("IsEqual")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsNotEqual() As String
            Get
                Return Me.IsNotEqualField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IsNotEqualField, value) <> true) Then
                    Me.IsNotEqualField = value
                    Me.RaisePropertyChanged("IsNotEqual")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsNull() As System.Nullable(Of Boolean)
            Get
                Return Me.IsNullField
            End Get
            Set
                ' Moving from Nothing to False is a change and raises IsNull, even though False is
                ' the Boolean default.
                If (Me.IsNullField.Equals(value) <> true) Then
                    Me.IsNullField = value
                    Me.RaisePropertyChanged("IsNull")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LessThan() As String
            Get
                Return Me.LessThanField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LessThanField, value) <> true) Then
                    Me.LessThanField = value
                    Me.RaisePropertyChanged("LessThan")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LessThanOrEqual() As String
            Get
                Return Me.LessThanOrEqualField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LessThanOrEqualField, value) <> true) Then
                    Me.LessThanOrEqualField = value
                    Me.RaisePropertyChanged("LessThanOrEqual")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in GetFattureRequest, repeated because the condition chain declares its
        ''' own PropertyChanged event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Long counterpart of BasicConditionOfString. Its bounds are value types rather than
    ''' references, which changes both the change test in the setters and what an unset bound
    ''' serializes as.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BasicConditionOfLong", [Namespace]:="http://2csolution.it/FatturaPassivaPA/DTO/V1.0"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(NumberConditionOfLong))>  _
    Public Class BasicConditionOfLong
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unknown-member store, kept out of formatter serialization as in the other root classes.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BetweenField() As Long
        
        ''' <summary>
        ''' Non-nullable Long: every bound starts at 0 and, as a DataMember, is serialized even when
        ''' never set. On the wire, an unset bound looks the same as an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GreaterThanField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GreaterThanOrEqualField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsEqualField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsNotEqualField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsNullField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LessThanField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LessThanOrEqualField As Long
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Direct assignment with no change test and no notification, matching the other
                ' ExtensionData setters.
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Between() As Long()
            Get
                Return Me.BetweenField
            End Get
            Set
                ' Reference comparison on the Long array, as for the string Between.
                If (Object.ReferenceEquals(Me.BetweenField, value) <> true) Then
                    Me.BetweenField = value
                    Me.RaisePropertyChanged("Between")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GreaterThan() As Long
            Get
                Return Me.GreaterThanField
            End Get
            Set
                ' Long.Equals compares values. On a fresh instance, setting GreaterThan to 0
                ' raises nothing, setting 5 raises GreaterThan, and setting 5 again raises
                ' nothing.
                If (Me.GreaterThanField.Equals(value) <> true) Then
                    Me.GreaterThanField = value
                    Me.RaisePropertyChanged("GreaterThan")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GreaterThanOrEqual() As Long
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
        Public Property IsEqual() As Long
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
        Public Property IsNotEqual() As Long
            Get
                Return Me.IsNotEqualField
            End Get
            Set
                ' Same value comparison: only a number different from the stored one, starting
                ' from 0, raises IsNotEqual.
                If (Me.IsNotEqualField.Equals(value) <> true) Then
                    Me.IsNotEqualField = value
                    Me.RaisePropertyChanged("IsNotEqual")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsNull() As System.Nullable(Of Boolean)
            Get
                Return Me.IsNullField
            End Get
            Set
                ' The only nullable member of this class, so IsNull alone can be left as Nothing.
                If (Me.IsNullField.Equals(value) <> true) Then
                    Me.IsNullField = value
                    Me.RaisePropertyChanged("IsNull")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LessThan() As Long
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
        Public Property LessThanOrEqual() As Long
            Get
                Return Me.LessThanOrEqualField
            End Get
            Set
                ' Setting LessThanOrEqual back to 0 after another value raises the event, and
                ' afterwards the field is again identical to its unset state.
                If (Me.LessThanOrEqualField.Equals(value) <> true) Then
                    Me.LessThanOrEqualField = value
                    Me.RaisePropertyChanged("LessThanOrEqual")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Derived NumberConditionOfLong reaches the event only through this protected helper.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
