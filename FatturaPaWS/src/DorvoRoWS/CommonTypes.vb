' Defines three data contracts, EsitoFattura, LogFattura and InvoiceMetaData, that
' DataContractSerializer reads and writes through their DataMember properties. Their backing
' fields also support field-based [Serializable] serialization. All three follow one pattern: a
' setter stores the new value and raises PropertyChanged only when an equality check says the
' value differs. ExtensionData keeps XML members the contract does not know, so they survive a
' read-then-write round trip. The classes share no state, and no call order is required beyond
' setting properties before serializing.
Namespace DorvoRoWS

    ''' <summary>
    ''' The contract Name fixes the XML type name apart from the class name, and the contract
    ''' Namespace must match the XML being read. EsitoFattura and LogFattura share one namespace
    ''' while InvoiceMetaData uses another, so moving a class between them breaks matching.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://invoiceprovider.example/FatturaPassivaPA/DTO/V1.0", Name:="EsitoFattura")>  _
    Public Class EsitoFattura
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Marked NonSerialized so field-based formatters skip it. DataContractSerializer fills it
        ''' with any XML elements it read but could not map to a DataMember, and writes them back
        ''' out on serialization.
        ''' </summary>
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets field-based deserialization accept a stream that lacks this field,
        ''' leaving it at its default; every data field in these classes carries it for that reason.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AccettazioneField As System.Nullable(Of Date)

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConsegnaField As System.Nullable(Of Date)

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ContenutoEsitoField As String

        ''' <summary>
        ''' Unlike the other dates in this class this one is not Nullable, so an unset or absent
        ''' value reads as DateTime.MinValue rather than Nothing, and callers cannot tell "missing"
        ''' from that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataEsitoField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataPdAField As System.Nullable(Of Date)

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataPdvField As System.Nullable(Of Date)

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataRdVField As System.Nullable(Of Date)

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdDocumentoField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdEsitoField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdvField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdRdVField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomeFileField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumeroFatturaRiferimentoField As String

        ''' <summary>
        ''' Unset, this holds the enum's zero value, which the setter's check then treats as the
        ''' current value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatoArchiviazioneField As StatoArchiviazioneEnum

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoEsitoField As TipoEsitoFatturaEnum

        ''' <summary>
        ''' Raised synchronously from each data setter, after the backing field has been updated;
        ''' setting ExtensionData never raises it.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        '''<summary>
        '''Gets or sets the structure containing the data that was not recognized for this type or any derived types.
        '''</summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                ' Replaces the whole unknown-member bag without a change notification; the
                ' serializer assigns it during deserialization.
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' No Name or Order is given, so the XML element takes the property's name and members are
        ''' written in alphabetical order. Renaming a property therefore changes the wire format.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Accettazione() As System.Nullable(Of Date)
            Get
                Return Me.AccettazioneField
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Nullable(Of Date).Equals treats two Nothing values as equal and otherwise
                ' compares Date values by ticks only. So assigning Nothing over Nothing, or a Date
                ' that differs only in Kind, neither stores the value nor raises an event; in the
                ' Kind case the old Kind is kept.
                If (Me.AccettazioneField.Equals(value) <> True) Then
                    Me.AccettazioneField = value
                    ' Called after the assignment so handlers that read the property back see the
                    ' new value.
                    Me.RaisePropertyChanged("Accettazione")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Consegna() As System.Nullable(Of Date)
            Get
                Return Me.ConsegnaField
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me.ConsegnaField.Equals(value) <> True) Then
                    Me.ConsegnaField = value
                    Me.RaisePropertyChanged("Consegna")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ContenutoEsito() As String
            Get
                Return Me.ContenutoEsitoField
            End Get
            Set(ByVal value As String)
                ' Strings are compared by reference, not by content. Assigning an equal string
                ' held in a different instance still stores it and raises PropertyChanged.
                ' Reassigning the same instance, or Nothing over Nothing, does nothing; for
                ' example, setting "A" and then a separately built "A" raises twice.
                If (Object.ReferenceEquals(Me.ContenutoEsitoField, value) <> True) Then
                    Me.ContenutoEsitoField = value
                    Me.RaisePropertyChanged("ContenutoEsito")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataEsito() As Date
            Get
                Return Me.DataEsitoField
            End Get
            Set(ByVal value As Date)
                ' Date equality compares ticks, so on a new instance assigning DateTime.MinValue
                ' is silent because that is already the field's value.
                If (Me.DataEsitoField.Equals(value) <> True) Then
                    Me.DataEsitoField = value
                    Me.RaisePropertyChanged("DataEsito")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataPdA() As System.Nullable(Of Date)
            Get
                Return Me.DataPdAField
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me.DataPdAField.Equals(value) <> True) Then
                    Me.DataPdAField = value
                    Me.RaisePropertyChanged("DataPdA")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataPdv() As System.Nullable(Of Date)
            Get
                Return Me.DataPdvField
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Same Nothing-equals-Nothing and ticks-only comparison as Accettazione.
                If (Me.DataPdvField.Equals(value) <> True) Then
                    Me.DataPdvField = value
                    Me.RaisePropertyChanged("DataPdv")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataRdV() As System.Nullable(Of Date)
            Get
                Return Me.DataRdVField
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me.DataRdVField.Equals(value) <> True) Then
                    Me.DataRdVField = value
                    Me.RaisePropertyChanged("DataRdV")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdDocumento() As String
            Get
                Return Me.IdDocumentoField
            End Get
            Set(ByVal value As String)
                ' Reference comparison as in ContenutoEsito; an empty string replacing Nothing
                ' counts as a change.
                If (Object.ReferenceEquals(Me.IdDocumentoField, value) <> True) Then
                    Me.IdDocumentoField = value
                    Me.RaisePropertyChanged("IdDocumento")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdEsito() As String
            Get
                Return Me.IdEsitoField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.IdEsitoField, value) <> True) Then
                    Me.IdEsitoField = value
                    Me.RaisePropertyChanged("IdEsito")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdPdv() As String
            Get
                Return Me.IdPdvField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.IdPdvField, value) <> True) Then
                    Me.IdPdvField = value
                    Me.RaisePropertyChanged("IdPdv")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdRdV() As String
            Get
                Return Me.IdRdVField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.IdRdVField, value) <> True) Then
                    Me.IdRdVField = value
                    Me.RaisePropertyChanged("IdRdV")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NomeFile() As String
            Get
                Return Me.NomeFileField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.NomeFileField, value) <> True) Then
                    Me.NomeFileField = value
                    Me.RaisePropertyChanged("NomeFile")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumeroFatturaRiferimento() As String
            Get
                Return Me.NumeroFatturaRiferimentoField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.NumeroFatturaRiferimentoField, value) <> True) Then
                    Me.NumeroFatturaRiferimentoField = value
                    Me.RaisePropertyChanged("NumeroFatturaRiferimento")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatoArchiviazione() As StatoArchiviazioneEnum
            Get
                Return Me.StatoArchiviazioneField
            End Get
            Set(ByVal value As StatoArchiviazioneEnum)
                ' Equals on the boxed enum compares underlying values, so setting the current
                ' member again stores nothing and raises nothing.
                If (Me.StatoArchiviazioneField.Equals(value) <> True) Then
                    Me.StatoArchiviazioneField = value
                    Me.RaisePropertyChanged("StatoArchiviazione")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipoEsito() As TipoEsitoFatturaEnum
            Get
                Return Me.TipoEsitoField
            End Get
            Set(ByVal value As TipoEsitoFatturaEnum)
                ' Same value comparison as StatoArchiviazione; the first assignment of the zero
                ' member on a new instance is silent.
                If (Me.TipoEsitoField.Equals(value) <> True) Then
                    Me.TipoEsitoField = value
                    Me.RaisePropertyChanged("TipoEsito")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Protected so derived classes can notify for their own members. RaiseEvent does nothing
        ''' when no handler is attached. A handler that throws propagates out of the setter, after
        ''' the field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same pattern as EsitoFattura, holding content, a timestamp and a key, in the same contract
    ''' namespace as EsitoFattura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://invoiceprovider.example/FatturaPassivaPA/DTO/V1.0", Name:="LogFattura")>  _
    Public Class LogFattura
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ContenutoField As String

        ''' <summary>
        ''' Not Nullable, so an absent Data reads back as DateTime.MinValue rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KeyS3Field As String

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        '''<summary>
        '''Gets or sets the structure containing the data that was not recognized for this type or any derived types.
        '''</summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                ' Assigned by the serializer during deserialization; raises no notification.
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Contenuto() As String
            Get
                Return Me.ContenutoField
            End Get
            Set(ByVal value As String)
                ' Reference comparison: an equal but separate string instance still counts as a
                ' change and raises the event.
                If (Object.ReferenceEquals(Me.ContenutoField, value) <> True) Then
                    Me.ContenutoField = value
                    Me.RaisePropertyChanged("Contenuto")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Data() As Date
            Get
                Return Me.DataField
            End Get
            Set(ByVal value As Date)
                ' Ticks-only comparison, so a value differing only in Kind is ignored and the
                ' stored Kind stays as it was.
                If (Me.DataField.Equals(value) <> True) Then
                    Me.DataField = value
                    Me.RaisePropertyChanged("Data")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KeyS3() As String
            Get
                Return Me.KeyS3Field
            End Get
            Set(ByVal value As String)
                ' Same reference rule as Contenuto; Nothing over Nothing is silent.
                If (Object.ReferenceEquals(Me.KeyS3Field, value) <> True) Then
                    Me.KeyS3Field = value
                    Me.RaisePropertyChanged("KeyS3")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raises on the caller's thread with no handler check needed, since RaiseEvent skips when
        ''' nobody is subscribed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same pattern again for one indexed label/value pair, but in a different contract namespace
    ''' from the other two classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO", Name:="InvoiceMetaData")>  _
    Public Class InvoiceMetaData
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' An Integer that defaults to 0, so an absent index and an explicit index of 0 cannot be
        ''' told apart after deserialization.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexMetaDataField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LabelMetaDataField As String

        ''' <summary>
        ''' The wire element name comes from the property name ValueMetada, so renaming the property
        ''' changes which XML element it reads and writes.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueMetadaField As String

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        '''<summary>
        '''Gets or sets the structure containing the data that was not recognized for this type or any derived types.
        '''</summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IndexMetaData() As Integer
            Get
                Return Me.IndexMetaDataField
            End Get
            Set(ByVal value As Integer)
                ' Integer equality is by value; for example, setting 0 on a new instance raises
                ' nothing, while setting 1 and then 0 raises twice.
                If (Me.IndexMetaDataField.Equals(value) <> True) Then
                    Me.IndexMetaDataField = value
                    Me.RaisePropertyChanged("IndexMetaData")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LabelMetaData() As String
            Get
                Return Me.LabelMetaDataField
            End Get
            Set(ByVal value As String)
                ' Reference comparison, as in the other string setters.
                If (Object.ReferenceEquals(Me.LabelMetaDataField, value) <> True) Then
                    Me.LabelMetaDataField = value
                    Me.RaisePropertyChanged("LabelMetaData")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ValueMetada() As String
            Get
                Return Me.ValueMetadaField
            End Get
            Set(ByVal value As String)
                ' Stores and notifies whenever the instance differs, even if the text is the same.
                If (Object.ReferenceEquals(Me.ValueMetadaField, value) <> True) Then
                    Me.ValueMetadaField = value
                    Me.RaisePropertyChanged("ValueMetada")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Shared notification path for the three data setters above; the event argument carries
        ''' only the property name, not the old or new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
