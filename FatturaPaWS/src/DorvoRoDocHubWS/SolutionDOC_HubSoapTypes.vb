Namespace DorvoRoDocHubWS
    
    ''' <summary>
    ''' Credenziali del cliente inviate dalle operazioni che le richiedono.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Auth
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for CustomerCode. It stays Nothing until it is set, and because the
        ''' element has no IsNullable setting, a Nothing value is left out of the XML entirely
        ''' instead of being written as an empty element.
        ''' </summary>
        Private customerCodeField As String
        
        ''' <summary>
        ''' Holds the password as raw bytes, not as text. Any encoding that turns a typed password
        ''' into these bytes happens outside this type; the serializer only base64-encodes the array
        ''' exactly as it is given.
        ''' </summary>
        Private passwordField() As Byte
        
        ''' <summary>
        ''' Order fixes this element's position in the serialized sequence. Once any member of a
        ''' type carries Order, XmlSerializer requires it on every serialized member. A property
        ''' added to any class here therefore needs its own Order value, normally the next free
        ''' number, or serializing that type throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property CustomerCode() As String
            Get
                ' Plain read with no lazy initialization, so reading before any assignment returns
                ' Nothing.
                Return Me.customerCodeField
            End Get
            Set
                ' The field is stored before the event is raised, so a PropertyChanged handler
                ' that reads the property already sees the new value.
                Me.customerCodeField = value
                ' There is no equality check, so assigning the current value again still raises
                ' PropertyChanged. The name is a string literal the compiler does not check. If
                ' the property is renamed and this text is not, listeners wait for a name that
                ' never arrives.
                Me.RaisePropertyChanged("CustomerCode")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary makes the serializer write the array as a single base64 text
        ''' element. For example, the three bytes 1, 2, 3 are written as AQID and read back into the
        ''' same three bytes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=1)>  _
        Public Property Password() As Byte()
            Get
                ' Returns the array instance held in the field, not a copy, because arrays are
                ' reference types. Changing bytes through the returned reference alters the stored
                ' password without raising PropertyChanged.
                Return Me.passwordField
            End Get
            Set
                ' Stores the caller's array reference as it is, so the caller and this object
                ' share the same bytes after the assignment.
                Me.passwordField = value
                Me.RaisePropertyChanged("Password")
            End Set
        End Property
        
        ''' <summary>
        ''' One event serves every property of the class. The sender is always this instance, and
        ''' only the argument's property name tells listeners which value changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and types derived from it can raise the event. VB's
        ''' RaiseEvent does nothing when no handler is attached, so setters work the same with or
        ''' without subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on each call. Handlers run synchronously
            ' on the setter's thread before the setter returns. An exception from a handler
            ' propagates out of the setter after the field has already been changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Servizio attivo del cliente.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ServiceInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Long value type, so it is always written even when unset, as 0. A missing element on
        ''' read leaves it at 0, which makes an absent Id indistinguishable from a real 0.
        ''' </summary>
        Private idField As Long
        
        ''' <summary>
        ''' ServiceMode is an enum, which XmlSerializer writes by member name. On reading, text that
        ''' matches no member name makes deserialization throw, so both sides must use the same
        ''' member names.
        ''' </summary>
        Private modeField As ServiceMode
        
        ''' <summary>
        ''' Nullable lets "no date" be told apart from a real date. Both dates start as Nothing
        ''' rather than Date.MinValue.
        ''' </summary>
        Private activationDateField As System.Nullable(Of Date)
        
        Private expiryDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The Order values 0 through 3 set the element sequence. Reordering the declarations alone
        ''' does not change the XML, but changing a number does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("Id")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Mode() As ServiceMode
            Get
                Return Me.modeField
            End Get
            Set
                Me.modeField = value
                Me.RaisePropertyChanged("Mode")
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable true, a Nothing value is written as an empty element marked xsi:nil
        ''' instead of being omitted, and an element marked xsi:nil reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property ActivationDate() As System.Nullable(Of Date)
            Get
                ' When a value is set, it is written as an xs:dateTime whose time-zone suffix
                ' follows the Date's Kind: Utc adds Z, Local adds the local offset, and
                ' Unspecified adds none.
                Return Me.activationDateField
            End Get
            Set
                Me.activationDateField = value
                Me.RaisePropertyChanged("ActivationDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here checks that ExpiryDate falls after ActivationDate. The class keeps whatever
        ''' pair it is given, in either order or with only one of the two set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property ExpiryDate() As System.Nullable(Of Date)
            Get
                Return Me.expiryDateField
            End Get
            Set
                Me.expiryDateField = value
                Me.RaisePropertyChanged("ExpiryDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser. All of them inherit Object directly, so no
        ''' notification code is shared through a base class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Credito e consumi di un servizio del cliente.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerServicesConsumption
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Id is a Long, while IdServizio and IdCliente are Integers. Those two cannot hold values
        ''' above 2,147,483,647, and narrowing a larger Long into them with CInt throws
        ''' OverflowException.
        ''' </summary>
        Private idField As Long
        
        ''' <summary>
        ''' The type itself ties this number to no other object, and its type differs from the Long
        ''' Id in ServiceInfo.
        ''' </summary>
        Private idServizioField As Integer
        
        Private descrizioneField As String
        
        Private idClienteField As Integer
        
        ''' <summary>
        ''' Costo and Credito are Decimal, not Double, so amounts such as 0.10 are held exactly.
        ''' They are serialized as xs:decimal in invariant form with a dot separator, whatever the
        ''' current culture is.
        ''' </summary>
        Private costoField As Decimal
        
        ''' <summary>
        ''' Credito is non-nullable, so an unset value goes out as 0, and on the wire an unset
        ''' credit looks the same as a real zero.
        ''' </summary>
        Private creditoField As Decimal
        
        ''' <summary>
        ''' CreditoUsato is nullable, unlike Credito, so the absence of a value can be expressed.
        ''' With IsNullable set, Nothing travels as an xsi:nil element.
        ''' </summary>
        Private creditoUsatoField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Nothing here keeps CreditoResiduo in step with Credito or CreditoUsato. Each of the
        ''' three values is set, stored and serialized independently.
        ''' </summary>
        Private creditoResiduoField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Non-nullable Date, so an unset value is written as Date.MinValue, and a missing element
        ''' on read leaves Date.MinValue.
        ''' </summary>
        Private dataCreditoField As Date
        
        ''' <summary>
        ''' Always written as true or false. The default is False, so an unset object serializes as
        ''' inactive.
        ''' </summary>
        Private attivoField As Boolean
        
        ''' <summary>
        ''' Strings with no IsNullable are left out of the XML when Nothing. An empty string still
        ''' produces an element, so Nothing and an empty string differ on the wire.
        ''' </summary>
        Private noteField As String
        
        Private utenteField As String
        
        Private dataCreazioneField As Date
        
        Private dataModificaField As Date
        
        ''' <summary>
        ''' The Order values 0 through 13 decide the element sequence that the service expects.
        ''' Changing a number reorders the XML, while moving a declaration does not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("Id")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IdServizio() As Integer
            Get
                Return Me.idServizioField
            End Get
            Set
                Me.idServizioField = value
                Me.RaisePropertyChanged("IdServizio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Descrizione() As String
            Get
                Return Me.descrizioneField
            End Get
            Set
                Me.descrizioneField = value
                Me.RaisePropertyChanged("Descrizione")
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
        Public Property Costo() As Decimal
            Get
                Return Me.costoField
            End Get
            Set
                Me.costoField = value
                Me.RaisePropertyChanged("Costo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Credito() As Decimal
            Get
                Return Me.creditoField
            End Get
            Set
                Me.creditoField = value
                Me.RaisePropertyChanged("Credito")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Decimal with IsNullable, so a Nothing value is written as xsi:nil rather than
        ''' as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property CreditoUsato() As System.Nullable(Of Decimal)
            Get
                Return Me.creditoUsatoField
            End Get
            Set
                Me.creditoUsatoField = value
                Me.RaisePropertyChanged("CreditoUsato")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property CreditoResiduo() As System.Nullable(Of Decimal)
            Get
                Return Me.creditoResiduoField
            End Get
            Set
                Me.creditoResiduoField = value
                Me.RaisePropertyChanged("CreditoResiduo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property DataCredito() As Date
            Get
                Return Me.dataCreditoField
            End Get
            Set
                Me.dataCreditoField = value
                Me.RaisePropertyChanged("DataCredito")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property Attivo() As Boolean
            Get
                Return Me.attivoField
            End Get
            Set
                Me.attivoField = value
                Me.RaisePropertyChanged("Attivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property Note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
                Me.RaisePropertyChanged("Note")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property Utente() As String
            Get
                Return Me.utenteField
            End Get
            Set
                Me.utenteField = value
                Me.RaisePropertyChanged("Utente")
            End Set
        End Property
        
        ''' <summary>
        ''' DataCreazione and DataModifica are both non-nullable, and no check keeps DataModifica at
        ''' or after DataCreazione.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property DataCreazione() As Date
            Get
                Return Me.dataCreazioneField
            End Get
            Set
                Me.dataCreazioneField = value
                Me.RaisePropertyChanged("DataCreazione")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property DataModifica() As Date
            Get
                Return Me.dataModificaField
            End Get
            Set
                Me.dataModificaField = value
                Me.RaisePropertyChanged("DataModifica")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Esito di una fattura inviata.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceOutcome
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Id is a String here, unlike the Long Id in the other classes, so an unset Id is omitted
        ''' rather than written as 0.
        ''' </summary>
        Private idField As String
        
        Private idTransazioneField As String
        
        Private idClienteField As Integer
        
        ''' <summary>
        ''' IdSdi is a non-nullable Long that is always written, while IdSdiEsito below is nullable
        ''' and goes out as xsi:nil when it has no value.
        ''' </summary>
        Private idSdiField As Long
        
        Private isImportedField As Boolean
        
        Private dataCreazioneField As Date
        
        ''' <summary>
        ''' Nullable(Of Long) together with IsNullable true lets a missing value be written
        ''' explicitly as xsi:nil instead of being dropped.
        ''' </summary>
        Private idSdiEsitoField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Enum value written by member name. Incoming text that matches no member of
        ''' SdiTipoNotificaAR makes deserialization fail.
        ''' </summary>
        Private tipoMessaggioField As SdiTipoNotificaAR
        
        Private descrizioneMessaggioField As String
        
        Private nomeFileField As String
        
        ''' <summary>
        ''' A plain string that the type neither validates nor interprets. It is only stored and
        ''' serialized.
        ''' </summary>
        Private keyS3Field As String
        
        Private codiceField As String
        
        Private descrizioneField As String
        
        ''' <summary>
        ''' IdPdV and IdRdV are strings without IsNullable, so when they are Nothing they are
        ''' omitted. The dates DataPdV, DataRdV and DataPdA are written as xsi:nil instead. An
        ''' absent id and an absent date therefore look different on the wire.
        ''' </summary>
        Private idPdVField As String
        
        Private dataPdVField As System.Nullable(Of Date)
        
        Private idRdVField As String
        
        Private dataRdVField As System.Nullable(Of Date)
        
        Private dataPdAField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Non-nullable enum, so it is always written. An unset field holds the enum's value 0, and
        ''' a value with no named member cannot be serialized.
        ''' </summary>
        Private statoConservazioneField As StatoArchiviazione
        
        ''' <summary>
        ''' Order runs from 0 to 18 across the nineteen elements of this class. A new element needs
        ''' a number that fits the sequence the service uses.
        ''' </summary>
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
        Public Property IdTransazione() As String
            Get
                Return Me.idTransazioneField
            End Get
            Set
                Me.idTransazioneField = value
                Me.RaisePropertyChanged("IdTransazione")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property IdCliente() As Integer
            Get
                Return Me.idClienteField
            End Get
            Set
                Me.idClienteField = value
                Me.RaisePropertyChanged("IdCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
        ''' Boolean defaulting to False, so an object built without setting this property serializes
        ''' as not imported.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property IsImported() As Boolean
            Get
                Return Me.isImportedField
            End Get
            Set
                Me.isImportedField = value
                Me.RaisePropertyChanged("IsImported")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property DataCreazione() As Date
            Get
                Return Me.dataCreazioneField
            End Get
            Set
                Me.dataCreazioneField = value
                Me.RaisePropertyChanged("DataCreazione")
            End Set
        End Property
        
        ''' <summary>
        ''' Here IsNullable:=true pairs with a Nullable type. On a non-nullable value type it would
        ''' have no Nothing to express.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property IdSdiEsito() As System.Nullable(Of Long)
            Get
                Return Me.idSdiEsitoField
            End Get
            Set
                Me.idSdiEsitoField = value
                Me.RaisePropertyChanged("IdSdiEsito")
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by the enum field, so the name-based serialization rule applies on both write and
        ''' read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property TipoMessaggio() As SdiTipoNotificaAR
            Get
                Return Me.tipoMessaggioField
            End Get
            Set
                Me.tipoMessaggioField = value
                Me.RaisePropertyChanged("TipoMessaggio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property DescrizioneMessaggio() As String
            Get
                Return Me.descrizioneMessaggioField
            End Get
            Set
                Me.descrizioneMessaggioField = value
                Me.RaisePropertyChanged("DescrizioneMessaggio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property NomeFile() As String
            Get
                Return Me.nomeFileField
            End Get
            Set
                Me.nomeFileField = value
                Me.RaisePropertyChanged("NomeFile")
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
        Public Property Codice() As String
            Get
                Return Me.codiceField
            End Get
            Set
                Me.codiceField = value
                Me.RaisePropertyChanged("Codice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property Descrizione() As String
            Get
                Return Me.descrizioneField
            End Get
            Set
                Me.descrizioneField = value
                Me.RaisePropertyChanged("Descrizione")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property IdPdV() As String
            Get
                Return Me.idPdVField
            End Get
            Set
                Me.idPdVField = value
                Me.RaisePropertyChanged("IdPdV")
            End Set
        End Property
        
        ''' <summary>
        ''' When set, the value follows the same xs:dateTime Kind rules as the other dates. Nothing
        ''' is written as xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property DataPdV() As System.Nullable(Of Date)
            Get
                Return Me.dataPdVField
            End Get
            Set
                Me.dataPdVField = value
                Me.RaisePropertyChanged("DataPdV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property IdRdV() As String
            Get
                Return Me.idRdVField
            End Get
            Set
                Me.idRdVField = value
                Me.RaisePropertyChanged("IdRdV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property DataRdV() As System.Nullable(Of Date)
            Get
                Return Me.dataRdVField
            End Get
            Set
                Me.dataRdVField = value
                Me.RaisePropertyChanged("DataRdV")
            End Set
        End Property
        
        ''' <summary>
        ''' DataPdA has no matching Id property, unlike the PdV and RdV pairs above it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
        ''' Reading this back depends on the same StatoArchiviazione member names that were used
        ''' when writing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property StatoConservazione() As StatoArchiviazione
            Get
                Return Me.statoConservazioneField
            End Get
            Set
                Me.statoConservazioneField = value
                Me.RaisePropertyChanged("StatoConservazione")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Voce del log delle fatture inviate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceLog
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Id is a String with no IsNullable setting, so it is omitted when Nothing.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' IdCustomer and CustomerCode are stored side by side, and nothing here checks that they
        ''' refer to the same customer.
        ''' </summary>
        Private idCustomerField As Integer
        
        Private customerCodeField As String
        
        Private idSdiField As Long
        
        ''' <summary>
        ''' DateReceivedSdi is nullable and can go out as xsi:nil, while the [Date] field below is
        ''' non-nullable and is always written, as Date.MinValue when unset.
        ''' </summary>
        Private dateReceivedSdiField As System.Nullable(Of Date)
        
        Private serviceHubField As String
        
        Private uniqueFileNameField As String
        
        ''' <summary>
        ''' Carried as plain text. The serializer escapes characters such as &lt; and &amp;, so
        ''' content that is itself XML travels as escaped text, not as nested elements.
        ''' </summary>
        Private clientRequestField As String
        
        Private messageField As String
        
        Private dateField As Date
        
        ''' <summary>
        ''' The ten elements use Order 0 through 9. The same all-or-none Order rule applies.
        ''' </summary>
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
        Public Property IdCustomer() As Integer
            Get
                Return Me.idCustomerField
            End Get
            Set
                Me.idCustomerField = value
                Me.RaisePropertyChanged("IdCustomer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property CustomerCode() As String
            Get
                Return Me.customerCodeField
            End Get
            Set
                Me.customerCodeField = value
                Me.RaisePropertyChanged("CustomerCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property IdSdi() As Long
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property DateReceivedSdi() As System.Nullable(Of Date)
            Get
                Return Me.dateReceivedSdiField
            End Get
            Set
                Me.dateReceivedSdiField = value
                Me.RaisePropertyChanged("DateReceivedSdi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property ServiceHub() As String
            Get
                Return Me.serviceHubField
            End Get
            Set
                Me.serviceHubField = value
                Me.RaisePropertyChanged("ServiceHub")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property UniqueFileName() As String
            Get
                Return Me.uniqueFileNameField
            End Get
            Set
                Me.uniqueFileNameField = value
                Me.RaisePropertyChanged("UniqueFileName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property ClientRequest() As String
            Get
                Return Me.clientRequestField
            End Get
            Set
                Me.clientRequestField = value
                Me.RaisePropertyChanged("ClientRequest")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
                Me.RaisePropertyChanged("Message")
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets are needed because Date is a Visual Basic keyword. The XML element is still
        ''' named Date, because the serializer uses the property name without the brackets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
                ' The raised name is written without brackets, matching the name that binding and
                ' reflection see for this property.
                Me.RaisePropertyChanged("Date")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in this class raises this event, including a setter that assigns an
        ''' unchanged value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class declares no members and does not implement INotifyPropertyChanged. An instance
    ''' serializes as an empty element, and child elements in incoming XML are skipped instead of
    ''' being stored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceEmail
    End Class
    
    ''' <summary>
    ''' Has no properties, so reading an element of this type keeps none of its content. Writing one
    ''' yields an element with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoicesLegalStorageStatus
    End Class
    
    ''' <summary>
    ''' Like the other memberless classes here, it carries only the XML type mapping, and its
    ''' instances have no state to serialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LegalStoragePdV
    End Class
    
    ''' <summary>
    ''' No fields or properties are declared, so the serializer writes only the bare element and
    ''' ignores any child elements when reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InformazioniInvio
    End Class
    
    ''' <summary>
    ''' Serialized as an empty element. Any values sent inside it by the other side are not read
    ''' into the object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ParametriImporta
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond its attributes, so an instance received from XML is always empty,
    ''' whatever the incoming element contained.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ResultImporta
    End Class
    
End Namespace
