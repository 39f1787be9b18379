' Defines three data contracts that carry authorization code lists, an invoice record with its
' identifiers, dates, states and child lists, and the bodies inside that record, for exchange with
' a remote service. DatiFattura is the root of the graph: it holds an array of CorpoFattura and
' two other arrays, and each CorpoFattura in turn holds an array of InvoiceMetaData. Every class
' keeps its values in private backing fields and exposes them through properties marked as data
' members. Each data member setter stores a value only when it differs from the current one and
' then raises PropertyChanged through the class's own RaisePropertyChanged. Each class also has an
' ExtensionData slot, so elements the serializer reads but cannot map are kept and written back on
' the next send.
Namespace DorvoRoWS
    
    ''' <summary>
    ''' The contract name and namespace given here set the element names on the wire. Changing
    ''' either makes this type's XML differ from what the service reads and writes, so messages
    ''' would stop matching. DebuggerStepThrough makes the debugger step over these members instead
    ''' of into them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     Global.System.Runtime.Serialization.DataContractAttribute(Name:="Autorizzazione", [Namespace]:="http://fatturazione.example/FatturaPassivaPA/DTO/V1.0"),  _
     Global.System.SerializableAttribute()>  _
    Public Class Autorizzazione
        Inherits Object
        Implements Global.System.Runtime.Serialization.IExtensibleDataObject, Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML content the data contract serializer read but could not map to any member, so
        ''' a read-modify-write round trip keeps it. NonSerialized leaves it out of field-based
        ''' binary serialization, so only the data contract path carries it.
        ''' </summary>
        <Global.System.NonSerializedAttribute()>  _
        Private extensionDataField As Global.System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a binary stream that lacks this field still deserialize. The field is
        ''' then left at Nothing rather than causing a failure.
        ''' </summary>
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiciIpaAutorizzatiLetturaField() As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiciIpaAutorizzatiScritturaField() As String
        
        ''' <summary>
        ''' Browsable(False) hides this from property grids and designers. The serializer fills it
        ''' while reading and emits it while writing, so assigning Nothing here discards any unknown
        ''' elements kept from the last read.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As Global.System.Runtime.Serialization.ExtensionDataObject Implements Global.System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Name given, the XML element is named after the property, so renaming it changes
        ''' the wire format. Members without an Order are written by the data contract serializer in
        ''' alphabetical order. IsRequired is left at False, so a message that omits the element
        ''' leaves the field untouched.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodiciIpaAutorizzatiLettura() As String()
            Get
                Return Me.CodiciIpaAutorizzatiLetturaField
            End Get
            Set
                ' The check is by reference, not by content. Assigning a new array holding the
                ' same codes still raises PropertyChanged. Replacing an item inside the current
                ' array raises nothing, because the array reference has not changed.
                If (Object.ReferenceEquals(Me.CodiciIpaAutorizzatiLetturaField, value) <> true) Then
                    Me.CodiciIpaAutorizzatiLetturaField = value
                    Me.RaisePropertyChanged("CodiciIpaAutorizzatiLettura")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing and an empty array stay distinct. Nothing is written as a nil element, while an
        ''' empty array is written as an element with no items, and each reads back as it was sent.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodiciIpaAutorizzatiScrittura() As String()
            Get
                Return Me.CodiciIpaAutorizzatiScritturaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CodiciIpaAutorizzatiScritturaField, value) <> true) Then
                    Me.CodiciIpaAutorizzatiScritturaField = value
                    Me.RaisePropertyChanged("CodiciIpaAutorizzatiScrittura")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously inside whichever setter changed the value, before that setter
        ''' returns to its caller.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can announce its own property changes through the same
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the event's hidden backing delegate into a local before testing it. If
            ' another thread removes the last handler between the check and the call, the local
            ' copy is still not Nothing, so the call cannot fail on a null reference.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the method returns without raising
            ' anything.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Root contract of the graph, in the same namespace as Autorizzazione. It carries identifiers,
    ''' dates, text and enum states, and three child arrays, and it uses the same change-notifying
    ''' setter pattern.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     Global.System.Runtime.Serialization.DataContractAttribute(Name:="DatiFattura", [Namespace]:="http://fatturazione.example/FatturaPassivaPA/DTO/V1.0"),  _
     Global.System.SerializableAttribute()>  _
    Public Class DatiFattura
        Inherits Object
        Implements Global.System.Runtime.Serialization.IExtensibleDataObject, Global.System.ComponentModel.INotifyPropertyChanged
        
        <Global.System.NonSerializedAttribute()>  _
        Private extensionDataField As Global.System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Long and Boolean fields default to 0 and False. After a message that omits them, a
        ''' caller cannot tell an absent value from a real 0 or False.
        ''' </summary>
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentsCountField As Long
        
        ''' <summary>
        ''' An enum field starts at its type's zero value, even if no named member has that value.
        ''' It stays there when the element is absent.
        ''' </summary>
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CanaleSdiField As Global.FatturaPaWS.DorvoRoWS.CanaleSdiEnum
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiceFiscaleMittenteField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiceUfficioField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodiceUfficioUnivocoField As String
        
        ''' <summary>
        ''' The nullable dates can represent absence as Nothing. DataPredisposizioneSupporto and
        ''' DataSdi are plain Date, so when absent they hold Date.MinValue instead.
        ''' </summary>
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataPdAField As Global.System.Nullable(Of Date)
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataPdVField As Global.System.Nullable(Of Date)
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataPredisposizioneSupportoField As Date
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataRdVField As Global.System.Nullable(Of Date)
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataSdiField As Date
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ElectronicInvoiceStateField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormatoField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdDocumentoField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdPdVField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdRdVField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSdiField As Long
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsImportedField As Boolean
        
        ''' <summary>
        ''' Each CorpoFattura in this array has its own StatoEsiti, separate from the record-level
        ''' StatoEsiti below.
        ''' </summary>
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ListaCorpiFatturaField() As Global.FatturaPaWS.DorvoRoWS.CorpoFattura
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ListaEsitiFatturaField() As Global.FatturaPaWS.DorvoRoWS.EsitoFattura
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ListaLogFatturaField() As Global.FatturaPaWS.DorvoRoWS.LogFattura
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MittenteFatturaField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomeFileField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PartitaIvaMittenteField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StateDataProcessingField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatoArchiviazioneField As Global.FatturaPaWS.DorvoRoWS.StatoArchiviazioneEnum
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatoEsitiField As Global.FatturaPaWS.DorvoRoWS.StatoEsitiEnum
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As Global.System.Runtime.Serialization.ExtensionDataObject Implements Global.System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentsCount() As Long
            Get
                Return Me.AttachmentsCountField
            End Get
            Set
                ' Long.Equals compares values. Setting AttachmentsCount from 3 to 3 raises
                ' nothing, while setting it from 3 to 4 raises exactly one PropertyChanged for
                ' AttachmentsCount.
                If (Me.AttachmentsCountField.Equals(value) <> true) Then
                    Me.AttachmentsCountField = value
                    Me.RaisePropertyChanged("AttachmentsCount")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CanaleSdi() As Global.FatturaPaWS.DorvoRoWS.CanaleSdiEnum
            Get
                Return Me.CanaleSdiField
            End Get
            Set
                ' Enum equality compares the underlying value, so only a switch to a member with a
                ' different value notifies listeners.
                If (Me.CanaleSdiField.Equals(value) <> true) Then
                    Me.CanaleSdiField = value
                    Me.RaisePropertyChanged("CanaleSdi")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodiceFiscaleMittente() As String
            Get
                Return Me.CodiceFiscaleMittenteField
            End Get
            Set
                ' Strings are compared by reference, not by text. Assigning an equal string built
                ' at run time, for example "AB" & "C" after "ABC" was stored, still raises
                ' PropertyChanged even though the text has not changed.
                If (Object.ReferenceEquals(Me.CodiceFiscaleMittenteField, value) <> true) Then
                    Me.CodiceFiscaleMittenteField = value
                    Me.RaisePropertyChanged("CodiceFiscaleMittente")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodiceUfficioUnivoco() As String
            Get
                Return Me.CodiceUfficioUnivocoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CodiceUfficioUnivocoField, value) <> true) Then
                    Me.CodiceUfficioUnivocoField = value
                    Me.RaisePropertyChanged("CodiceUfficioUnivoco")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataPdA() As Global.System.Nullable(Of Date)
            Get
                Return Me.DataPdAField
            End Get
            Set
                ' Nullable(Of Date).Equals treats two Nothing values as equal and Nothing as
                ' unequal to any date. Clearing an already empty DataPdA stays silent, while
                ' clearing one that holds a date raises PropertyChanged.
                If (Me.DataPdAField.Equals(value) <> true) Then
                    Me.DataPdAField = value
                    Me.RaisePropertyChanged("DataPdA")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataPdV() As Global.System.Nullable(Of Date)
            Get
                Return Me.DataPdVField
            End Get
            Set
                If (Me.DataPdVField.Equals(value) <> true) Then
                    Me.DataPdVField = value
                    Me.RaisePropertyChanged("DataPdV")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataPredisposizioneSupporto() As Date
            Get
                Return Me.DataPredisposizioneSupportoField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind. A Utc value and a Local value
                ' with the same tick count count as equal, so the setter keeps the stored value
                ' and its original Kind.
                If (Me.DataPredisposizioneSupportoField.Equals(value) <> true) Then
                    Me.DataPredisposizioneSupportoField = value
                    Me.RaisePropertyChanged("DataPredisposizioneSupporto")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataRdV() As Global.System.Nullable(Of Date)
            Get
                Return Me.DataRdVField
            End Get
            Set
                If (Me.DataRdVField.Equals(value) <> true) Then
                    Me.DataRdVField = value
                    Me.RaisePropertyChanged("DataRdV")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataSdi() As Date
            Get
                Return Me.DataSdiField
            End Get
            Set
                ' Because DataSdi is not nullable, absence cannot be expressed. A message without
                ' it reads back as Date.MinValue, and that value is then written out explicitly on
                ' the next send.
                If (Me.DataSdiField.Equals(value) <> true) Then
                    Me.DataSdiField = value
                    Me.RaisePropertyChanged("DataSdi")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ElectronicInvoiceState() As String
            Get
                Return Me.ElectronicInvoiceStateField
            End Get
            Set
                ' State is carried here as free text, unlike the enum-typed StatoArchiviazione and
                ' StatoEsiti. The setter accepts any string, including Nothing, without checking
                ' it.
                If (Object.ReferenceEquals(Me.ElectronicInvoiceStateField, value) <> true) Then
                    Me.ElectronicInvoiceStateField = value
                    Me.RaisePropertyChanged("ElectronicInvoiceState")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Formato() As String
            Get
                Return Me.FormatoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FormatoField, value) <> true) Then
                    Me.FormatoField = value
                    Me.RaisePropertyChanged("Formato")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdDocumento() As String
            Get
                Return Me.IdDocumentoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdDocumentoField, value) <> true) Then
                    Me.IdDocumentoField = value
                    Me.RaisePropertyChanged("IdDocumento")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdPdV() As String
            Get
                Return Me.IdPdVField
            End Get
            Set
                ' Like every String member here, a change is detected by reference, so Nothing to
                ' Nothing is silent but any different instance notifies.
                If (Object.ReferenceEquals(Me.IdPdVField, value) <> true) Then
                    Me.IdPdVField = value
                    Me.RaisePropertyChanged("IdPdV")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSdi() As Long
            Get
                Return Me.IdSdiField
            End Get
            Set
                ' On a fresh instance the field already holds 0, so assigning 0 raises no
                ' notification. The first nonzero assignment is the first one that does.
                If (Me.IdSdiField.Equals(value) <> true) Then
                    Me.IdSdiField = value
                    Me.RaisePropertyChanged("IdSdi")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsImported() As Boolean
            Get
                Return Me.IsImportedField
            End Get
            Set
                ' Only a real flip notifies. Writing True twice in a row raises a single
                ' PropertyChanged.
                If (Me.IsImportedField.Equals(value) <> true) Then
                    Me.IsImportedField = value
                    Me.RaisePropertyChanged("IsImported")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ListaCorpiFattura() As Global.FatturaPaWS.DorvoRoWS.CorpoFattura()
            Get
                Return Me.ListaCorpiFatturaField
            End Get
            Set
                ' Replacing the whole array is the only change that notifies. Code that edits
                ' elements in place and needs bound views to refresh must assign a new array.
                If (Object.ReferenceEquals(Me.ListaCorpiFatturaField, value) <> true) Then
                    Me.ListaCorpiFatturaField = value
                    Me.RaisePropertyChanged("ListaCorpiFattura")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ListaEsitiFattura() As Global.FatturaPaWS.DorvoRoWS.EsitoFattura()
            Get
                Return Me.ListaEsitiFatturaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ListaEsitiFatturaField, value) <> true) Then
                    Me.ListaEsitiFatturaField = value
                    Me.RaisePropertyChanged("ListaEsitiFattura")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ListaLogFattura() As Global.FatturaPaWS.DorvoRoWS.LogFattura()
            Get
                Return Me.ListaLogFatturaField
            End Get
            Set
                ' The same reference rule applies to ListaEsitiFattura above: passing back the
                ' instance returned by the getter is treated as no change.
                If (Object.ReferenceEquals(Me.ListaLogFatturaField, value) <> true) Then
                    Me.ListaLogFatturaField = value
                    Me.RaisePropertyChanged("ListaLogFattura")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MittenteFattura() As String
            Get
                Return Me.MittenteFatturaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MittenteFatturaField, value) <> true) Then
                    Me.MittenteFatturaField = value
                    Me.RaisePropertyChanged("MittenteFattura")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NomeFile() As String
            Get
                Return Me.NomeFileField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NomeFileField, value) <> true) Then
                    Me.NomeFileField = value
                    Me.RaisePropertyChanged("NomeFile")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PartitaIvaMittente() As String
            Get
                Return Me.PartitaIvaMittenteField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PartitaIvaMittenteField, value) <> true) Then
                    Me.PartitaIvaMittenteField = value
                    Me.RaisePropertyChanged("PartitaIvaMittente")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatoArchiviazione() As Global.FatturaPaWS.DorvoRoWS.StatoArchiviazioneEnum
            Get
                Return Me.StatoArchiviazioneField
            End Get
            Set
                ' Setting StatoArchiviazione to the value it already holds is ignored, so handlers
                ' never see a change that did not happen.
                If (Me.StatoArchiviazioneField.Equals(value) <> true) Then
                    Me.StatoArchiviazioneField = value
                    Me.RaisePropertyChanged("StatoArchiviazione")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatoEsiti() As Global.FatturaPaWS.DorvoRoWS.StatoEsitiEnum
            Get
                Return Me.StatoEsitiField
            End Get
            Set
                ' This is the record-level StatoEsiti. It is set independently of the StatoEsiti
                ' of each item in ListaCorpiFattura, and this class does not keep the two in step.
                If (Me.StatoEsitiField.Equals(value) <> true) Then
                    Me.StatoEsitiField = value
                    Me.RaisePropertyChanged("StatoEsiti")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the hidden delegate once into a local, so the test and the call both act on
            ' the same subscriber list.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Contract for one body inside DatiFattura.ListaCorpiFattura. It holds dates, numbers, an
    ''' amount, its own StatoEsiti and an InvoiceMetaData array, with the same notifying setters.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     Global.System.Runtime.Serialization.DataContractAttribute(Name:="CorpoFattura", [Namespace]:="http://fatturazione.example/FatturaPassivaPA/DTO/V1.0"),  _
     Global.System.SerializableAttribute()>  _
    Public Class CorpoFattura
        Inherits Object
        Implements Global.System.Runtime.Serialization.IExtensibleDataObject, Global.System.ComponentModel.INotifyPropertyChanged
        
        <Global.System.NonSerializedAttribute()>  _
        Private extensionDataField As Global.System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataFatturaField As Date
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataProtocolloField As Global.System.Nullable(Of Date)
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataRegistrazioneField As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' A Decimal keeps its scale, so a stored 10.50 is serialized with two decimal places.
        ''' </summary>
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImportoPagamentoField As Decimal
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MetaDataField() As Global.FatturaPaWS.DorvoRoWS.InvoiceMetaData
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumeroFatturaField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumeroProtocolloField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumeroRegistrazioneField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SezionaleField As String
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatoEsitiField As Global.FatturaPaWS.DorvoRoWS.StatoEsitiEnum
        
        <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipoDocumentoField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As Global.System.Runtime.Serialization.ExtensionDataObject Implements Global.System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataFattura() As Date
            Get
                Return Me.DataFatturaField
            End Get
            Set
                ' DataFattura is a plain Date, so it falls back to Date.MinValue when absent.
                ' DataProtocollo and DataRegistrazione can stay Nothing instead.
                If (Me.DataFatturaField.Equals(value) <> true) Then
                    Me.DataFatturaField = value
                    Me.RaisePropertyChanged("DataFattura")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataProtocollo() As Global.System.Nullable(Of Date)
            Get
                Return Me.DataProtocolloField
            End Get
            Set
                ' When DataProtocollo moves from Nothing to a date, Equals returns False and the
                ' setter notifies. When it moves from one date to the same date, nothing is
                ' raised.
                If (Me.DataProtocolloField.Equals(value) <> true) Then
                    Me.DataProtocolloField = value
                    Me.RaisePropertyChanged("DataProtocollo")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataRegistrazione() As Global.System.Nullable(Of Date)
            Get
                Return Me.DataRegistrazioneField
            End Get
            Set
                If (Me.DataRegistrazioneField.Equals(value) <> true) Then
                    Me.DataRegistrazioneField = value
                    Me.RaisePropertyChanged("DataRegistrazione")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImportoPagamento() As Decimal
            Get
                Return Me.ImportoPagamentoField
            End Get
            Set
                ' Decimal.Equals ignores scale. After 10.5 is stored, assigning 10.50 raises
                ' nothing and the field keeps 10.5 with one decimal place. Assigning 10.51
                ' replaces it and raises PropertyChanged.
                If (Me.ImportoPagamentoField.Equals(value) <> true) Then
                    Me.ImportoPagamentoField = value
                    Me.RaisePropertyChanged("ImportoPagamento")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MetaData() As Global.FatturaPaWS.DorvoRoWS.InvoiceMetaData()
            Get
                Return Me.MetaDataField
            End Get
            Set
                ' MetaData follows the reference rule. Appending an item requires building and
                ' assigning a new InvoiceMetaData array, which then raises PropertyChanged once.
                If (Object.ReferenceEquals(Me.MetaDataField, value) <> true) Then
                    Me.MetaDataField = value
                    Me.RaisePropertyChanged("MetaData")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumeroFattura() As String
            Get
                Return Me.NumeroFatturaField
            End Get
            Set
                ' A change from Nothing to an empty string notifies, because the two are different
                ' references, and the serializer writes them differently: a nil element versus an
                ' empty one.
                If (Object.ReferenceEquals(Me.NumeroFatturaField, value) <> true) Then
                    Me.NumeroFatturaField = value
                    Me.RaisePropertyChanged("NumeroFattura")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatoEsiti() As Global.FatturaPaWS.DorvoRoWS.StatoEsitiEnum
            Get
                Return Me.StatoEsitiField
            End Get
            Set
                ' This StatoEsiti belongs to this body only. Changing it raises PropertyChanged on
                ' this CorpoFattura, not on the DatiFattura that holds it.
                If (Me.StatoEsitiField.Equals(value) <> true) Then
                    Me.StatoEsitiField = value
                    Me.RaisePropertyChanged("StatoEsiti")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TipoDocumento() As String
            Get
                Return Me.TipoDocumentoField
            End Get
            Set
                ' No check is made on the text. Any value the service sends is stored and passed
                ' back unchanged.
                If (Object.ReferenceEquals(Me.TipoDocumentoField, value) <> true) Then
                    Me.TipoDocumentoField = value
                    Me.RaisePropertyChanged("TipoDocumento")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers attached to one CorpoFattura hear only that body's changes. A replacement
        ''' body from a new read has no handlers until they are attached again.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Taking the delegate into a local before use means a handler that unsubscribes itself
            ' during the call does not affect the handlers already being invoked.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' If nobody has subscribed, setters still store their values. They just skip raising
            ' the event.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
