' Defines the data classes that XmlSerializer turns into XML elements and back for the
' DorvoRoDocHubWS namespace. A Firmatario nests a FirmaAutomatica and two parameter objects. A
' TemplateFilter nests an Invoice, which may be the subclass InvoiceMode and may itself point to
' an earlier Invoice. The other classes carry a named file, a draft-invoice filter and an upload
' result. Each property keeps one private backing field, and its setter stores the value and then
' raises PropertyChanged with the property's name. The XmlType namespace and each element's Order
' fix the names and sequence on the wire, so renaming a property or changing an Order changes the
' message format.
Namespace DorvoRoDocHubWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FirmaAutomatica
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' FirmaAutomatica holds thirteen values, written in the order set by Order 0 to 12. Twelve
        ''' are strings, and a string left as Nothing is left out of the XML. Consenso is the only
        ''' member marked IsNullable, so its Nothing is written as an empty element with xsi:nil.
        ''' </summary>
        Private urlServizioField As String
        
        Private societaField As String
        
        Private codiceDispositivoField As String
        
        Private pinField As String
        
        ''' <summary>
        ''' Nullable gives three states: True, False, or Nothing when no answer is given.
        ''' </summary>
        Private consensoField As System.Nullable(Of Boolean)
        
        Private serialNumberCertField As String
        
        Private nomeField As String
        
        Private cognomeField As String
        
        Private codiceFiscaleField As String
        
        Private partitaIvaField As String
        
        Private partitaIvaPaeseField As String
        
        Private emailField As String
        
        Private emailPecField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property UrlServizio() As String
            Get
                ' The getter returns the field as stored; no getter in this file computes or
                ' defaults a value.
                Return Me.urlServizioField
            End Get
            Set
                ' The field is assigned before the event is raised, so a PropertyChanged handler
                ' that reads UrlServizio already sees the new value. The event fires even when the
                ' new value equals the old one.
                Me.urlServizioField = value
                ' The string must match the property name exactly. A handler that filters on
                ' PropertyName would miss a misspelt name, and nothing checks this text at compile
                ' time.
                RaisePropertyChanged("UrlServizio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Societa() As String
            Get
                Return Me.societaField
            End Get
            Set
                Me.societaField = value
                RaisePropertyChanged("Societa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property CodiceDispositivo() As String
            Get
                Return Me.codiceDispositivoField
            End Get
            Set
                Me.codiceDispositivoField = value
                RaisePropertyChanged("CodiceDispositivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Pin() As String
            Get
                Return Me.pinField
            End Get
            Set
                Me.pinField = value
                RaisePropertyChanged("Pin")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, IsNullable:=true)>  _
        Public Property Consenso() As System.Nullable(Of Boolean)
            Get
                Return Me.consensoField
            End Get
            Set
                ' Assigning Nothing is accepted like any other value and still raises the event,
                ' so handlers must cope with a Consenso that has no value.
                Me.consensoField = value
                RaisePropertyChanged("Consenso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property SerialNumberCert() As String
            Get
                Return Me.serialNumberCertField
            End Get
            Set
                Me.serialNumberCertField = value
                RaisePropertyChanged("SerialNumberCert")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property Nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                RaisePropertyChanged("Nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property Cognome() As String
            Get
                Return Me.cognomeField
            End Get
            Set
                Me.cognomeField = value
                RaisePropertyChanged("Cognome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property CodiceFiscale() As String
            Get
                Return Me.codiceFiscaleField
            End Get
            Set
                Me.codiceFiscaleField = value
                RaisePropertyChanged("CodiceFiscale")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property PartitaIva() As String
            Get
                Return Me.partitaIvaField
            End Get
            Set
                Me.partitaIvaField = value
                RaisePropertyChanged("PartitaIva")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property PartitaIvaPaese() As String
            Get
                Return Me.partitaIvaPaeseField
            End Get
            Set
                Me.partitaIvaPaeseField = value
                RaisePropertyChanged("PartitaIvaPaese")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                RaisePropertyChanged("Email")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property EmailPec() As String
            Get
                Return Me.emailPecField
            End Get
            Set
                Me.emailPecField = value
                RaisePropertyChanged("EmailPec")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in this class raises this event, passing this instance as sender and the
        ''' property's name in PropertyChangedEventArgs.PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that subclasses can raise the same event. It accepts any string and does
        ''' not check that a property of that name exists.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no null
            ' test is needed. Handlers run synchronously inside the setter, so an exception in a
            ' handler comes out of the setter after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Firmatario
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Id is Nullable and marked IsNullable, so a signer with no Id is sent with an xsi:nil Id
        ''' element. IdCliente, IdUtente and IdUtenteSD are plain Integers, so they always hold a
        ''' value, and it is 0 when never set.
        ''' </summary>
        Private idField As System.Nullable(Of Integer)
        
        Private idClienteField As Integer
        
        Private idUtenteField As Integer
        
        Private idUtenteSDField As Integer
        
        ''' <summary>
        ''' A nullable flag like SoggettoGiuridico: True, False, or Nothing, and Nothing is written
        ''' as xsi:nil because the property is marked IsNullable.
        ''' </summary>
        Private isProvisioningField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' DatabaseRif, AnagraficaTitolo and AnagraficaCodiceEORI are plain strings. When they are
        ''' Nothing, their elements are omitted rather than written as nil.
        ''' </summary>
        Private databaseRifField As String
        
        Private anagraficaTitoloField As String
        
        Private anagraficaCodiceEORIField As String
        
        ''' <summary>
        ''' Wraps the TipoSoggetto enum in Nullable. The property of the same name exposes it, and
        ''' XmlSerializer writes the chosen enum member as text, or xsi:nil when the value is
        ''' Nothing.
        ''' </summary>
        Private tipoSoggettoField As System.Nullable(Of TipoSoggetto)
        
        Private soggettoGiuridicoField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Holds a reference to a FirmaAutomatica, serialized as a nested element with its own
        ''' ordered children. Nothing leaves the element out entirely.
        ''' </summary>
        Private firmaAutomaticaField As FirmaAutomatica
        
        ''' <summary>
        ''' ParametriSdC and ParametriCustomSdC nest in the same way as FirmaAutomatica, each as one
        ''' child element at Order 11 and 12 respectively.
        ''' </summary>
        Private parametriSdCField As ParametriSdC
        
        Private parametriCustomSdCField As ParametriCustomSdC
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, IsNullable:=true)>  _
        Public Property Id() As System.Nullable(Of Integer)
            Get
                Return Me.idField
            End Get
            Set
                ' Like every setter here, this stores the value without range checks. A negative
                ' or zero Id passes through unchanged.
                Me.idField = value
                RaisePropertyChanged("Id")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IdCliente() As Integer
            Get
                Return Me.idClienteField
            End Get
            Set
                Me.idClienteField = value
                RaisePropertyChanged("IdCliente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property IdUtente() As Integer
            Get
                Return Me.idUtenteField
            End Get
            Set
                Me.idUtenteField = value
                RaisePropertyChanged("IdUtente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property IdUtenteSD() As Integer
            Get
                Return Me.idUtenteSDField
            End Get
            Set
                Me.idUtenteSDField = value
                RaisePropertyChanged("IdUtenteSD")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, IsNullable:=true)>  _
        Public Property IsProvisioning() As System.Nullable(Of Boolean)
            Get
                Return Me.isProvisioningField
            End Get
            Set
                Me.isProvisioningField = value
                RaisePropertyChanged("IsProvisioning")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property DatabaseRif() As String
            Get
                Return Me.databaseRifField
            End Get
            Set
                Me.databaseRifField = value
                RaisePropertyChanged("DatabaseRif")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property AnagraficaTitolo() As String
            Get
                Return Me.anagraficaTitoloField
            End Get
            Set
                Me.anagraficaTitoloField = value
                RaisePropertyChanged("AnagraficaTitolo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property AnagraficaCodiceEORI() As String
            Get
                Return Me.anagraficaCodiceEORIField
            End Get
            Set
                Me.anagraficaCodiceEORIField = value
                RaisePropertyChanged("AnagraficaCodiceEORI")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, IsNullable:=true)>  _
        Public Property TipoSoggetto() As System.Nullable(Of TipoSoggetto)
            Get
                Return Me.tipoSoggettoField
            End Get
            Set
                ' A plain TipoSoggetto value converts implicitly to the Nullable field, so callers
                ' can assign an enum member or Nothing.
                Me.tipoSoggettoField = value
                RaisePropertyChanged("TipoSoggetto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, IsNullable:=true)>  _
        Public Property SoggettoGiuridico() As System.Nullable(Of Boolean)
            Get
                Return Me.soggettoGiuridicoField
            End Get
            Set
                Me.soggettoGiuridicoField = value
                RaisePropertyChanged("SoggettoGiuridico")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property FirmaAutomatica() As FirmaAutomatica
            Get
                Return Me.firmaAutomaticaField
            End Get
            Set
                ' Only replacing the whole FirmaAutomatica reference raises this notification.
                ' Changing properties on the nested object afterwards raises that object's own
                ' PropertyChanged, not this class's.
                Me.firmaAutomaticaField = value
                RaisePropertyChanged("FirmaAutomatica")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property ParametriSdC() As ParametriSdC
            Get
                Return Me.parametriSdCField
            End Get
            Set
                Me.parametriSdCField = value
                RaisePropertyChanged("ParametriSdC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property ParametriCustomSdC() As ParametriCustomSdC
            Get
                Return Me.parametriCustomSdCField
            End Get
            Set
                Me.parametriCustomSdCField = value
                RaisePropertyChanged("ParametriCustomSdC")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by each of the thirteen setters above, with the sender and property name as in
        ''' the other classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously before the setter returns; with no handler attached,
            ' nothing happens.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TemplateFilter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' TemplateFilter pairs a customer code with an Invoice. Because Invoice declares
        ''' XmlInclude for InvoiceMode, the Invoice slot may hold an InvoiceMode, and the serializer
        ''' then adds xsi:type so the reader rebuilds the subclass.
        ''' </summary>
        Private customerCodeField As String
        
        ''' <summary>
        ''' A reference to an Invoice, or to an InvoiceMode, written as a nested element at Order 1.
        ''' Nothing omits the element.
        ''' </summary>
        Private invoiceField As Invoice
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property CustomerCode() As String
            Get
                Return Me.customerCodeField
            End Get
            Set
                Me.customerCodeField = value
                RaisePropertyChanged("CustomerCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Invoice() As Invoice
            Get
                Return Me.invoiceField
            End Get
            Set
                ' Assigning a new Invoice raises Invoice here. Later edits to that Invoice's Uid
                ' or SecurityCode notify only through the Invoice's own event.
                Me.invoiceField = value
                RaisePropertyChanged("Invoice")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InvoiceMode))>  _
    Public Class Invoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Invoice is the base type that identifies an invoice by Uid and SecurityCode. Its
        ''' XmlInclude of InvoiceMode lets any member typed as Invoice carry the subclass; without
        ''' it, XmlSerializer throws InvalidOperationException when it meets an InvoiceMode where an
        ''' Invoice is declared.
        ''' </summary>
        Private uidField As String
        
        ''' <summary>
        ''' A plain string like Uid: it is stored as given, and the element is omitted when the
        ''' value is Nothing.
        ''' </summary>
        Private securityCodeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Uid() As String
            Get
                Return Me.uidField
            End Get
            Set
                Me.uidField = value
                RaisePropertyChanged("Uid")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property SecurityCode() As String
            Get
                Return Me.securityCodeField
            End Get
            Set
                Me.securityCodeField = value
                RaisePropertyChanged("SecurityCode")
            End Set
        End Property
        
        ''' <summary>
        ''' InvoiceMode inherits this event, so notifications for both the base and subclass
        ''' properties arrive through this one event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that InvoiceMode's setters can call it, and the name they pass goes out
        ''' through this class's PropertyChanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InvoiceMode
        Inherits Invoice
        
        ''' <summary>
        ''' InvoiceMode adds three elements to Invoice. Their Order values start again at 0, and
        ''' XmlSerializer writes the inherited Uid and SecurityCode first, then Mode, ExtractionP7M
        ''' and HistoricalInvoice in that order.
        ''' </summary>
        Private modeField As ModeFile
        
        ''' <summary>
        ''' A plain Boolean, so False is sent when it was never set; the type has no way to express
        ''' no value.
        ''' </summary>
        Private extractionP7MField As Boolean
        
        ''' <summary>
        ''' Typed as Invoice, so it may hold a plain Invoice or another InvoiceMode with its own
        ''' HistoricalInvoice. The serializer follows this chain recursively, and an instance that
        ''' reaches itself makes XmlSerializer throw because of the circular reference.
        ''' </summary>
        Private historicalInvoiceField As Invoice
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Mode() As ModeFile
            Get
                Return Me.modeField
            End Get
            Set
                Me.modeField = value
                ' RaisePropertyChanged comes from Invoice, so this raises Invoice's
                ' PropertyChanged event with the subclass property name "Mode".
                RaisePropertyChanged("Mode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ExtractionP7M() As Boolean
            Get
                Return Me.extractionP7MField
            End Get
            Set
                Me.extractionP7MField = value
                ' Setting False on an object that already holds False still raises ExtractionP7M,
                ' as with every setter here.
                RaisePropertyChanged("ExtractionP7M")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property HistoricalInvoice() As Invoice
            Get
                Return Me.historicalInvoiceField
            End Get
            Set
                Me.historicalInvoiceField = value
                RaisePropertyChanged("HistoricalInvoice")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Personalization
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Personalization carries a file name together with the file's raw bytes. The name is not
        ''' checked against the content.
        ''' </summary>
        Private filenameField As String
        
        ''' <summary>
        ''' The byte array is mapped with DataType base64Binary, so it travels as base64 text. For
        ''' example, the three bytes 1, 2, 3 become the four characters AQID. Nothing leaves the
        ''' element out.
        ''' </summary>
        Private fileField() As Byte
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
                RaisePropertyChanged("Filename")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=1)>  _
        Public Property File() As Byte()
            Get
                ' Returns the stored array itself, so a caller that changes its bytes changes this
                ' object's content without PropertyChanged being raised.
                Return Me.fileField
            End Get
            Set
                ' Stores the caller's array reference, so changes the caller later makes to that
                ' array also appear in File.
                Me.fileField = value
                RaisePropertyChanged("File")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceDraftFilter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' DateFrom and DateTo are Date values mapped to xs:dateTime, so the time of day is sent
        ''' too. Both are IsNullable, so Nothing is written as xsi:nil rather than left out. The
        ''' code does not compare the two dates.
        ''' </summary>
        Private dateFromField As System.Nullable(Of Date)
        
        Private dateToField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' A nullable flag: True, False, or Nothing sent as xsi:nil, so a reader can tell an unset
        ''' criterion from False.
        ''' </summary>
        Private proformaInvoiceField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' StateInvoice, FiscalCode and VatNumber are free strings with no format check here. When
        ''' they are Nothing, their elements are omitted.
        ''' </summary>
        Private stateInvoiceField As String
        
        Private fiscalCodeField As String
        
        Private vatNumberField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, IsNullable:=true)>  _
        Public Property DateFrom() As System.Nullable(Of Date)
            Get
                Return Me.dateFromField
            End Get
            Set
                ' Any Date is accepted; the setter only stores it and raises DateFrom.
                Me.dateFromField = value
                RaisePropertyChanged("DateFrom")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, IsNullable:=true)>  _
        Public Property DateTo() As System.Nullable(Of Date)
            Get
                Return Me.dateToField
            End Get
            Set
                Me.dateToField = value
                RaisePropertyChanged("DateTo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, IsNullable:=true)>  _
        Public Property ProformaInvoice() As System.Nullable(Of Boolean)
            Get
                Return Me.proformaInvoiceField
            End Get
            Set
                Me.proformaInvoiceField = value
                RaisePropertyChanged("ProformaInvoice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property StateInvoice() As String
            Get
                Return Me.stateInvoiceField
            End Get
            Set
                Me.stateInvoiceField = value
                RaisePropertyChanged("StateInvoice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property FiscalCode() As String
            Get
                Return Me.fiscalCodeField
            End Get
            Set
                Me.fiscalCodeField = value
                RaisePropertyChanged("FiscalCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property VatNumber() As String
            Get
                Return Me.vatNumberField
            End Get
            Set
                Me.vatNumberField = value
                RaisePropertyChanged("VatNumber")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class UploadElectronicInvoiceFileResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' UploadElectronicInvoiceFileResponse pairs a file name with a transaction identifier,
        ''' both strings. When reading XML, XmlSerializer sets each property through its public
        ''' setter, and an element missing from the XML leaves its property Nothing.
        ''' </summary>
        Private fileNameField As String
        
        Private transactionIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                ' During deserialization this setter runs as each element is read, but handlers
                ' can only be attached after the object exists, so none sees those first
                ' notifications.
                Me.fileNameField = value
                RaisePropertyChanged("FileName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property TransactionId() As String
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
                RaisePropertyChanged("TransactionId")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' As in the other classes, RaiseEvent does nothing when no handler is attached, and
        ''' handlers run synchronously inside the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
