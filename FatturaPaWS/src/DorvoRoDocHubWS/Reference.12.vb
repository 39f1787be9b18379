' Defines plain data classes that XmlSerializer reads and writes. Every type is placed in one
' shared XML namespace. Each property setter stores the value in its private backing field and
' then calls RaisePropertyChanged with the property's name, so observers hear of every assignment,
' including those the serializer makes while reading XML. The Order values on the properties fix
' the element order in the XML. ElectronicInvoice holds one invoice record with a nested MetaData
' array, CustomerDataConsumption pairs a ServiceInfo with an array of consumption entries, and
' ServicePackageParameters inherits its Key and Value pair from ServicePackageBase.
Namespace DorvoRoDocHubWS
    
    ''' <summary>
    ''' Pairs one ServiceInfo with the array of CustomerServicesConsumption entries that go with it.
    ''' XmlType puts the class in the same XML namespace as the other classes here, and changing it
    ''' changes the qualified name of every element of this type. DebuggerStepThrough makes the
    ''' debugger step over these accessors, so a breakpoint inside a getter or setter is the way to
    ''' stop in them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerDataConsumption
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until it is assigned. Because Service is not marked IsNullable, a Nothing
        ''' value is left out of the XML entirely instead of being written as a nil element.
        ''' </summary>
        Private serviceField As ServiceInfo
        
        ''' <summary>
        ''' Nothing and an empty array serialize differently. Nothing omits the wrapper element,
        ''' while a zero-length array writes an empty CustomerServicesConsumptions element; reading
        ''' an empty wrapper back gives a zero-length array.
        ''' </summary>
        Private customerServicesConsumptionsField() As CustomerServicesConsumption
        
        ''' <summary>
        ''' XmlSerializer requires that once any member of a class carries an Order value, every
        ''' serialized public member of that class carries one. A new property added here without
        ''' Order would make building the serializer fail, so new members need the next number, here
        ''' 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Service() As ServiceInfo
            Get
                Return Me.serviceField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads Service
                ' sees the new value. There is no equality check, so assigning the same reference
                ' again still raises PropertyChanged.
                Me.serviceField = value
                Me.RaisePropertyChanged("Service")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray writes a wrapper element named after the property, with one child element per
        ''' item. Only assigning a whole new array raises PropertyChanged; replacing an element
        ''' inside the existing array does not notify anyone.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property CustomerServicesConsumptions() As CustomerServicesConsumption()
            Get
                Return Me.customerServicesConsumptionsField
            End Get
            Set
                ' The array reference is stored as given, not copied, so the caller and this
                ' object share the same array afterwards.
                Me.customerServicesConsumptionsField = value
                Me.RaisePropertyChanged("CustomerServicesConsumptions")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared directly in each class instead of a shared base, so each class here carries its
        ''' own copy of this event and of RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter passes its property name as a string literal. Renaming a property without
        ''' updating the literal leaves listeners that filter by name waiting for a name that is no
        ''' longer sent.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters can be called freely
            ' on objects nobody observes, for example inside the serializer.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one name and value pair plus its position, and is used as the item type of
    ''' ElectronicInvoice.MetaData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MetaData
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A non-nullable Integer is always written to the XML. An instance whose Index was never
        ''' set serializes as 0, which cannot be told apart from an explicit 0.
        ''' </summary>
        Private indexField As Integer
        
        ''' <summary>
        ''' Strings without IsNullable are omitted when Nothing, and an empty string is written as
        ''' an empty element, so the two come back differently after a round trip.
        ''' </summary>
        Private metaDataNameField As String
        
        Private metaDataValueField As String
        
        ''' <summary>
        ''' Index comes first in the XML because of Order 0, whatever the position of the field
        ''' declarations above.
        ''' </summary>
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
        Public Property MetaDataName() As String
            Get
                Return Me.metaDataNameField
            End Get
            Set
                Me.metaDataNameField = value
                Me.RaisePropertyChanged("MetaDataName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property MetaDataValue() As String
            Get
                Return Me.metaDataValueField
            End Get
            Set
                Me.metaDataValueField = value
                Me.RaisePropertyChanged("MetaDataValue")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once for every setter call, with the property's own name as the argument.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Flat record for one invoice, with 64 properties ordered 0 to 63. The mix of value types
    ''' matters on the wire: non-nullable Integer, Long, Boolean and Date properties are always
    ''' written, holding their defaults when never set, whereas the Nullable ones marked IsNullable
    ''' write a nil element for Nothing. String properties are left out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Id is kept as text, while the other identifiers below are numeric. No format is checked
        ''' here, so any string round-trips verbatim.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' A Long that is always serialized. A freshly created invoice sends IdSdi 0, not an absent
        ''' element.
        ''' </summary>
        Private idSdiField As Long
        
        ''' <summary>
        ''' Nullable Date. Together with IsNullable on the property, a Nothing value is written as
        ''' an element marked nil and read back as Nothing instead of a default date.
        ''' </summary>
        Private dataRicezioneSdiField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Non-nullable Integer, so it is always present in the XML, with 0 when unset.
        ''' IdServizioCliente next to it is a Long, so the two cannot be assigned to each other
        ''' without a narrowing conversion.
        ''' </summary>
        Private idClienteField As Integer
        
        Private idServizioClienteField As Long
        
        Private idServizioField As Integer
        
        ''' <summary>
        ''' The only optional identifier in the first block. Nothing here means the element is sent
        ''' as nil, unlike IdCliente or IdServizio, which cannot be absent.
        ''' </summary>
        Private idPacchettoField As System.Nullable(Of Long)
        
        Private idTransactionField As String
        
        Private hashZipField As String
        
        Private percorsoLocaleField As String
        
        Private keyS3Field As String
        
        Private nomeFileOriginaleZipField As String
        
        Private nomeFileUIDZipField As String
        
        Private nomeFileOriginaleFatturaPAField As String
        
        Private nomeFileUIDFatturaPAField As String
        
        Private progressivoInvioField As String
        
        Private formatoTrasmissioneField As String
        
        Private codiceTrasmittenteField As String
        
        Private codicePaeseTrasmittenteField As String
        
        Private contattiTrasmittenteField As String
        
        Private anagraficaTrasmittenteField As String
        
        Private codiceDestinatarioField As String
        
        Private anagraficaDestinatarioField As String
        
        Private partitaIvaDestinatarioField As String
        
        Private codiceFiscaleDestinatarioField As String
        
        Private partitaIvaPrestatoreField As String
        
        Private codiceFiscalePrestatoreField As String
        
        Private denominazionePrestatoreField As String
        
        Private numeroFatturaField As String
        
        ''' <summary>
        ''' DataFattura is a String while the Date property further down is a real Date. The string
        ''' passes through untouched, so no date parsing or culture conversion happens on it.
        ''' </summary>
        Private dataFatturaField As String
        
        ''' <summary>
        ''' Backing field of the Date property. It is not nullable, so an unset value goes out as
        ''' the minimum Date value instead of being omitted.
        ''' </summary>
        Private dateField As Date
        
        Private idPdVField As String
        
        Private datePdvField As System.Nullable(Of Date)
        
        Private idRdVField As String
        
        Private dataRdVField As System.Nullable(Of Date)
        
        Private dataPdAField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Typed with the StatoArchiviazione enum, which XmlSerializer writes as the member's name
        ''' rather than its number. An unset field holds the enum's zero value.
        ''' </summary>
        Private statoConservazioneField As StatoArchiviazione
        
        Private idEsitoField As String
        
        Private dataEsitoField As System.Nullable(Of Date)
        
        Private messaggioEsitoField As String
        
        Private idSdiEsitoField As System.Nullable(Of Long)
        
        Private keyS3EsitoField As String
        
        Private nomeFileEsitoField As String
        
        ''' <summary>
        ''' Like statoConservazioneField, this is a non-nullable enum, so it is always written even
        ''' when no outcome data has been set.
        ''' </summary>
        Private tipoMessaggioEsitoField As SdiTipoNotificaAR
        
        Private tipoDocumentoField As String
        
        ''' <summary>
        ''' A tri-state flag: Nothing, False and True are three distinct values on the wire, unlike
        ''' the plain Boolean fields such as proformaField.
        ''' </summary>
        Private isSignedDraftField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' A plain Boolean, so False is sent both when it was set to False and when it was never
        ''' set.
        ''' </summary>
        Private proformaField As Boolean
        
        Private hashFatturaField As String
        
        Private invioIdUtenteField As String
        
        Private invioCodiceFiscaleField As String
        
        Private invioApplicationeField As String
        
        Private isImportedField As Boolean
        
        ''' <summary>
        ''' Nullable Integer. Nothing is written as nil, and 0 is written as a real value, so
        ''' readers can tell "not given" from zero.
        ''' </summary>
        Private sendEmailField As System.Nullable(Of Integer)
        
        Private emailErrorsField As System.Nullable(Of Integer)
        
        Private electronicInvoiceStateField As String
        
        Private stateDataProcessingField As String
        
        ''' <summary>
        ''' The MetaData items carry their own Index values. Nothing in this class sorts the items
        ''' or checks the indexes for gaps or duplicates; the array order is the order written to
        ''' the XML.
        ''' </summary>
        Private metaDataField() As MetaData
        
        Private autoInvoiceTD01Field As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Decimal keeps amounts exact, with no binary rounding. XmlSerializer writes it
        ''' culture-independently with a dot separator, so 1234.5 goes out as 1234.5 even on a
        ''' machine set to a comma culture.
        ''' </summary>
        Private totalInvoiceAmountField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' The four report flags below are independent Booleans. Nothing here keeps them
        ''' consistent, so any combination, such as IsNewReportAvailable True with IsReportAvailable
        ''' False, is stored and serialized as given.
        ''' </summary>
        Private isNewReportAvailableField As Boolean
        
        Private isReportAvailableField As Boolean
        
        Private isLatestReportErrorField As Boolean
        
        Private isLatestReportPendingField As Boolean
        
        ''' <summary>
        ''' Nullable enum, so a Nothing rating is sent as a nil element instead of the enum's zero
        ''' value.
        ''' </summary>
        Private companyRatingField As System.Nullable(Of CompanyRating)
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("Id")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
        ''' Example: if DataRicezioneSdi is Nothing, the XML gets an empty DataRicezioneSdi element
        ''' marked nil. Reading that element back restores Nothing, not a default date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property DataRicezioneSdi() As System.Nullable(Of Date)
            Get
                Return Me.dataRicezioneSdiField
            End Get
            Set
                Me.dataRicezioneSdiField = value
                Me.RaisePropertyChanged("DataRicezioneSdi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property IdCliente() As Integer
            Get
                Return Me.idClienteField
            End Get
            Set
                Me.idClienteField = value
                Me.RaisePropertyChanged("IdCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property IdServizioCliente() As Long
            Get
                Return Me.idServizioClienteField
            End Get
            Set
                Me.idServizioClienteField = value
                Me.RaisePropertyChanged("IdServizioCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property IdServizio() As Integer
            Get
                Return Me.idServizioField
            End Get
            Set
                Me.idServizioField = value
                Me.RaisePropertyChanged("IdServizio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property IdPacchetto() As System.Nullable(Of Long)
            Get
                Return Me.idPacchettoField
            End Get
            Set
                Me.idPacchettoField = value
                Me.RaisePropertyChanged("IdPacchetto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property IdTransaction() As String
            Get
                Return Me.idTransactionField
            End Get
            Set
                Me.idTransactionField = value
                Me.RaisePropertyChanged("IdTransaction")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property HashZip() As String
            Get
                Return Me.hashZipField
            End Get
            Set
                Me.hashZipField = value
                Me.RaisePropertyChanged("HashZip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property PercorsoLocale() As String
            Get
                Return Me.percorsoLocaleField
            End Get
            Set
                Me.percorsoLocaleField = value
                Me.RaisePropertyChanged("PercorsoLocale")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property KeyS3() As String
            Get
                Return Me.keyS3Field
            End Get
            Set
                Me.keyS3Field = value
                Me.RaisePropertyChanged("KeyS3")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property NomeFileOriginaleZip() As String
            Get
                Return Me.nomeFileOriginaleZipField
            End Get
            Set
                Me.nomeFileOriginaleZipField = value
                Me.RaisePropertyChanged("NomeFileOriginaleZip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property NomeFileUIDZip() As String
            Get
                Return Me.nomeFileUIDZipField
            End Get
            Set
                Me.nomeFileUIDZipField = value
                Me.RaisePropertyChanged("NomeFileUIDZip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property NomeFileOriginaleFatturaPA() As String
            Get
                Return Me.nomeFileOriginaleFatturaPAField
            End Get
            Set
                Me.nomeFileOriginaleFatturaPAField = value
                Me.RaisePropertyChanged("NomeFileOriginaleFatturaPA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property NomeFileUIDFatturaPA() As String
            Get
                Return Me.nomeFileUIDFatturaPAField
            End Get
            Set
                Me.nomeFileUIDFatturaPAField = value
                Me.RaisePropertyChanged("NomeFileUIDFatturaPA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property ProgressivoInvio() As String
            Get
                Return Me.progressivoInvioField
            End Get
            Set
                Me.progressivoInvioField = value
                Me.RaisePropertyChanged("ProgressivoInvio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property FormatoTrasmissione() As String
            Get
                Return Me.formatoTrasmissioneField
            End Get
            Set
                Me.formatoTrasmissioneField = value
                Me.RaisePropertyChanged("FormatoTrasmissione")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property CodiceTrasmittente() As String
            Get
                Return Me.codiceTrasmittenteField
            End Get
            Set
                Me.codiceTrasmittenteField = value
                Me.RaisePropertyChanged("CodiceTrasmittente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property CodicePaeseTrasmittente() As String
            Get
                Return Me.codicePaeseTrasmittenteField
            End Get
            Set
                Me.codicePaeseTrasmittenteField = value
                Me.RaisePropertyChanged("CodicePaeseTrasmittente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property ContattiTrasmittente() As String
            Get
                Return Me.contattiTrasmittenteField
            End Get
            Set
                Me.contattiTrasmittenteField = value
                Me.RaisePropertyChanged("ContattiTrasmittente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property AnagraficaTrasmittente() As String
            Get
                Return Me.anagraficaTrasmittenteField
            End Get
            Set
                Me.anagraficaTrasmittenteField = value
                Me.RaisePropertyChanged("AnagraficaTrasmittente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property CodiceDestinatario() As String
            Get
                Return Me.codiceDestinatarioField
            End Get
            Set
                Me.codiceDestinatarioField = value
                Me.RaisePropertyChanged("CodiceDestinatario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property AnagraficaDestinatario() As String
            Get
                Return Me.anagraficaDestinatarioField
            End Get
            Set
                Me.anagraficaDestinatarioField = value
                Me.RaisePropertyChanged("AnagraficaDestinatario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property PartitaIvaDestinatario() As String
            Get
                Return Me.partitaIvaDestinatarioField
            End Get
            Set
                Me.partitaIvaDestinatarioField = value
                Me.RaisePropertyChanged("PartitaIvaDestinatario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property CodiceFiscaleDestinatario() As String
            Get
                Return Me.codiceFiscaleDestinatarioField
            End Get
            Set
                Me.codiceFiscaleDestinatarioField = value
                Me.RaisePropertyChanged("CodiceFiscaleDestinatario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property PartitaIvaPrestatore() As String
            Get
                Return Me.partitaIvaPrestatoreField
            End Get
            Set
                Me.partitaIvaPrestatoreField = value
                Me.RaisePropertyChanged("PartitaIvaPrestatore")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property CodiceFiscalePrestatore() As String
            Get
                Return Me.codiceFiscalePrestatoreField
            End Get
            Set
                Me.codiceFiscalePrestatoreField = value
                Me.RaisePropertyChanged("CodiceFiscalePrestatore")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property DenominazionePrestatore() As String
            Get
                Return Me.denominazionePrestatoreField
            End Get
            Set
                Me.denominazionePrestatoreField = value
                Me.RaisePropertyChanged("DenominazionePrestatore")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
        Public Property NumeroFattura() As String
            Get
                Return Me.numeroFatturaField
            End Get
            Set
                Me.numeroFatturaField = value
                Me.RaisePropertyChanged("NumeroFattura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
        Public Property DataFattura() As String
            Get
                Return Me.dataFatturaField
            End Get
            Set
                Me.dataFatturaField = value
                Me.RaisePropertyChanged("DataFattura")
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets are needed because Date is a Visual Basic keyword. The XML element is still
        ''' named Date, taken from the property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
                Me.RaisePropertyChanged("Date")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
        Public Property IdPdV() As String
            Get
                Return Me.idPdVField
            End Get
            Set
                Me.idPdVField = value
                Me.RaisePropertyChanged("IdPdV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property DatePdv() As System.Nullable(Of Date)
            Get
                Return Me.datePdvField
            End Get
            Set
                Me.datePdvField = value
                Me.RaisePropertyChanged("DatePdv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property IdRdV() As String
            Get
                Return Me.idRdVField
            End Get
            Set
                Me.idRdVField = value
                Me.RaisePropertyChanged("IdRdV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property DataRdV() As System.Nullable(Of Date)
            Get
                Return Me.dataRdVField
            End Get
            Set
                Me.dataRdVField = value
                Me.RaisePropertyChanged("DataRdV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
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
        ''' Order 36 places this enum between DataPdA and IdEsito in the XML. Inserting a property
        ''' anywhere in the sequence means renumbering all later Order values to keep them
        ''' consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
        Public Property StatoConservazione() As StatoArchiviazione
            Get
                Return Me.statoConservazioneField
            End Get
            Set
                Me.statoConservazioneField = value
                Me.RaisePropertyChanged("StatoConservazione")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
        Public Property IdEsito() As String
            Get
                Return Me.idEsitoField
            End Get
            Set
                Me.idEsitoField = value
                Me.RaisePropertyChanged("IdEsito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
        Public Property DataEsito() As System.Nullable(Of Date)
            Get
                Return Me.dataEsitoField
            End Get
            Set
                Me.dataEsitoField = value
                Me.RaisePropertyChanged("DataEsito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
        Public Property MessaggioEsito() As String
            Get
                Return Me.messaggioEsitoField
            End Get
            Set
                Me.messaggioEsitoField = value
                Me.RaisePropertyChanged("MessaggioEsito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
        Public Property IdSdiEsito() As System.Nullable(Of Long)
            Get
                Return Me.idSdiEsitoField
            End Get
            Set
                Me.idSdiEsitoField = value
                Me.RaisePropertyChanged("IdSdiEsito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
        Public Property KeyS3Esito() As String
            Get
                Return Me.keyS3EsitoField
            End Get
            Set
                Me.keyS3EsitoField = value
                Me.RaisePropertyChanged("KeyS3Esito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
        Public Property NomeFileEsito() As String
            Get
                Return Me.nomeFileEsitoField
            End Get
            Set
                Me.nomeFileEsitoField = value
                Me.RaisePropertyChanged("NomeFileEsito")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized by enum member name, so renaming a member of SdiTipoNotificaAR changes the
        ''' text written here and breaks reading XML that uses the old name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
        Public Property TipoMessaggioEsito() As SdiTipoNotificaAR
            Get
                Return Me.tipoMessaggioEsitoField
            End Get
            Set
                Me.tipoMessaggioEsitoField = value
                Me.RaisePropertyChanged("TipoMessaggioEsito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
        Public Property TipoDocumento() As String
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
                Me.RaisePropertyChanged("TipoDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
        Public Property IsSignedDraft() As System.Nullable(Of Boolean)
            Get
                Return Me.isSignedDraftField
            End Get
            Set
                Me.isSignedDraftField = value
                Me.RaisePropertyChanged("IsSignedDraft")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
        Public Property Proforma() As Boolean
            Get
                Return Me.proformaField
            End Get
            Set
                Me.proformaField = value
                Me.RaisePropertyChanged("Proforma")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>  _
        Public Property HashFattura() As String
            Get
                Return Me.hashFatturaField
            End Get
            Set
                Me.hashFatturaField = value
                Me.RaisePropertyChanged("HashFattura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=48)>  _
        Public Property InvioIdUtente() As String
            Get
                Return Me.invioIdUtenteField
            End Get
            Set
                Me.invioIdUtenteField = value
                Me.RaisePropertyChanged("InvioIdUtente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>  _
        Public Property InvioCodiceFiscale() As String
            Get
                Return Me.invioCodiceFiscaleField
            End Get
            Set
                Me.invioCodiceFiscaleField = value
                Me.RaisePropertyChanged("InvioCodiceFiscale")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=50)>  _
        Public Property InvioApplicatione() As String
            Get
                Return Me.invioApplicationeField
            End Get
            Set
                Me.invioApplicationeField = value
                Me.RaisePropertyChanged("InvioApplicatione")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=51)>  _
        Public Property IsImported() As Boolean
            Get
                Return Me.isImportedField
            End Get
            Set
                Me.isImportedField = value
                Me.RaisePropertyChanged("IsImported")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
        Public Property SendEmail() As System.Nullable(Of Integer)
            Get
                Return Me.sendEmailField
            End Get
            Set
                Me.sendEmailField = value
                Me.RaisePropertyChanged("SendEmail")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
        Public Property EmailErrors() As System.Nullable(Of Integer)
            Get
                Return Me.emailErrorsField
            End Get
            Set
                Me.emailErrorsField = value
                Me.RaisePropertyChanged("EmailErrors")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=54)>  _
        Public Property ElectronicInvoiceState() As String
            Get
                Return Me.electronicInvoiceStateField
            End Get
            Set
                Me.electronicInvoiceStateField = value
                Me.RaisePropertyChanged("ElectronicInvoiceState")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=55)>  _
        Public Property StateDataProcessing() As String
            Get
                Return Me.stateDataProcessingField
            End Get
            Set
                Me.stateDataProcessingField = value
                Me.RaisePropertyChanged("StateDataProcessing")
            End Set
        End Property
        
        ''' <summary>
        ''' The property and its item type share the name MetaData. Without an XmlArrayItem
        ''' override, each child element is named after the item type, so the XML shows MetaData
        ''' elements nested inside a MetaData wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=56)>  _
        Public Property MetaData() As MetaData()
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
                Me.RaisePropertyChanged("MetaData")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=57)>  _
        Public Property AutoInvoiceTD01() As System.Nullable(Of Boolean)
            Get
                Return Me.autoInvoiceTD01Field
            End Get
            Set
                Me.autoInvoiceTD01Field = value
                Me.RaisePropertyChanged("AutoInvoiceTD01")
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing total is written as nil, so a reader can distinguish a missing amount from a
        ''' total of zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=58)>  _
        Public Property TotalInvoiceAmount() As System.Nullable(Of Decimal)
            Get
                Return Me.totalInvoiceAmountField
            End Get
            Set
                Me.totalInvoiceAmountField = value
                Me.RaisePropertyChanged("TotalInvoiceAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=59)>  _
        Public Property IsNewReportAvailable() As Boolean
            Get
                Return Me.isNewReportAvailableField
            End Get
            Set
                Me.isNewReportAvailableField = value
                Me.RaisePropertyChanged("IsNewReportAvailable")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=60)>  _
        Public Property IsReportAvailable() As Boolean
            Get
                Return Me.isReportAvailableField
            End Get
            Set
                Me.isReportAvailableField = value
                Me.RaisePropertyChanged("IsReportAvailable")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=61)>  _
        Public Property IsLatestReportError() As Boolean
            Get
                Return Me.isLatestReportErrorField
            End Get
            Set
                Me.isLatestReportErrorField = value
                Me.RaisePropertyChanged("IsLatestReportError")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=62)>  _
        Public Property IsLatestReportPending() As Boolean
            Get
                Return Me.isLatestReportPendingField
            End Get
            Set
                Me.isLatestReportPendingField = value
                Me.RaisePropertyChanged("IsLatestReportPending")
            End Set
        End Property
        
        ''' <summary>
        ''' The last Order, 63. A new property appended to this class needs Order 64 to keep the
        ''' sequence the serializer requires.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=63)>  _
        Public Property CompanyRating() As System.Nullable(Of CompanyRating)
            Get
                Return Me.companyRatingField
            End Get
            Set
                Me.companyRatingField = value
                Me.RaisePropertyChanged("CompanyRating")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Base for key and value pairs. The two XmlInclude attributes tell XmlSerializer about
    ''' ServicePackageParameters and ServicePackageConsumption, so instances of those subclasses can
    ''' be written and read wherever this base type is declared, with an xsi:type attribute naming
    ''' the actual class. A subclass left out of this list makes serialization of such an instance
    ''' throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ServicePackageParameters)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ServicePackageConsumption)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ServicePackageBase
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Key and Value are both free text. No uniqueness of Key is enforced here, so duplicate
        ''' keys in a collection of packages pass through unchanged.
        ''' </summary>
        Private keyField As String
        
        Private valueField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
                Me.RaisePropertyChanged("Key")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses such as ServicePackageParameters can raise the inherited
        ''' PropertyChanged event for properties of their own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds no members and inherits Key, Value and the change notification. In the XML it differs
    ''' from its base only by its type name, which is what lets readers tell parameter pairs apart
    ''' from other ServicePackageBase entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ServicePackageParameters
        Inherits ServicePackageBase
    End Class
End Namespace
