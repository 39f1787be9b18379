' Declares data classes that an XML web service client sends and receives: invoice state counters,
' monthly usage counters, anomaly records, recipient code conversions, office codes, and a viewer
' template with its messages. Each class keeps one private backing field per property, and every
' setter stores the value first and then raises PropertyChanged with the property's name, so a
' listener that reads the property inside its handler sees the new value. XmlSerializer fills
' instances through these same public setters when it reads a reply, and it writes elements in the
' sequence fixed by each Order argument. TemplateViewer holds an array of Message, the only place
' where one class here contains another. ElectronicInvoiceStateCountersAllData extends
' DraftElectronicInvoiceStateCountersData and adds fourteen counters after the base type's
' members.
Namespace DorvoRoDocHubWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ElectronicInvoiceStateCountersAllData
        Inherits DraftElectronicInvoiceStateCountersData
        
        ''' <summary>
        ''' Every counter in this class is a non-nullable Long, so it is always written to XML, as 0
        ''' when it was never set, and a reply that leaves the element out also leaves the property
        ''' at 0, which makes absent and zero look the same to callers.
        ''' </summary>
        Private daScaricareField As Long
        
        Private scaricateField As Long
        
        Private passive_DaControllareField As Long
        
        Private passive_ControllateField As Long
        
        Private registrateField As Long
        
        Private pagamentoAutorizzatoField As Long
        
        Private sospeseField As Long
        
        Private passive_PagateField As Long
        
        Private passive_InsoluteField As Long
        
        Private richiestaAssistenzaField As Long
        
        Private anomalieField As Long
        
        Private passive_NotificaDecorrenzaTerminiField As Long
        
        Private passive_TotaleFattureField As Long
        
        Private passive_TotaleSpazioOccupatoKBField As Long
        
        ''' <summary>
        ''' Order values 0 to 13 fix the sequence of this class's own elements, and XmlSerializer
        ''' writes the base type's elements before them. Once Order is used on one serialized member
        ''' of a class, every serialized member of that class must carry it, so a property added
        ''' here needs its own Order value, for example 14.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DaScaricare() As Long
            Get
                Return Me.daScaricareField
            End Get
            Set
                ' The field is assigned before the notification so a PropertyChanged handler that
                ' reads DaScaricare gets the new value. The setter does not compare old and new
                ' values, so assigning the same number again still raises the event.
                Me.daScaricareField = value
                ' The string must match the property name exactly, because listeners such as data
                ' bindings match notifications by that text; renaming the property without
                ' changing this string silently breaks those listeners.
                Me.RaisePropertyChanged("DaScaricare")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Scaricate() As Long
            Get
                Return Me.scaricateField
            End Get
            Set
                Me.scaricateField = value
                Me.RaisePropertyChanged("Scaricate")
            End Set
        End Property
        
        ''' <summary>
        ''' No ElementName is given, so the XML element name is the property name as written,
        ''' underscore included, and the service must use that same spelling for the value to bind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Passive_DaControllare() As Long
            Get
                Return Me.passive_DaControllareField
            End Get
            Set
                Me.passive_DaControllareField = value
                Me.RaisePropertyChanged("Passive_DaControllare")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Passive_Controllate() As Long
            Get
                Return Me.passive_ControllateField
            End Get
            Set
                Me.passive_ControllateField = value
                Me.RaisePropertyChanged("Passive_Controllate")
            End Set
        End Property
        
        ''' <summary>
        ''' Registrate follows the same store-then-notify pattern as the counters above; its element
        ''' sits fifth, between Passive_Controllate and PagamentoAutorizzato.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property Registrate() As Long
            Get
                Return Me.registrateField
            End Get
            Set
                Me.registrateField = value
                Me.RaisePropertyChanged("Registrate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property PagamentoAutorizzato() As Long
            Get
                Return Me.pagamentoAutorizzatoField
            End Get
            Set
                Me.pagamentoAutorizzatoField = value
                Me.RaisePropertyChanged("PagamentoAutorizzato")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property Sospese() As Long
            Get
                Return Me.sospeseField
            End Get
            Set
                Me.sospeseField = value
                Me.RaisePropertyChanged("Sospese")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other Passive_ members, the underscore is part of the element name on the
        ''' wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property Passive_Pagate() As Long
            Get
                Return Me.passive_PagateField
            End Get
            Set
                Me.passive_PagateField = value
                Me.RaisePropertyChanged("Passive_Pagate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property Passive_Insolute() As Long
            Get
                Return Me.passive_InsoluteField
            End Get
            Set
                Me.passive_InsoluteField = value
                Me.RaisePropertyChanged("Passive_Insolute")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property RichiestaAssistenza() As Long
            Get
                Return Me.richiestaAssistenzaField
            End Get
            Set
                Me.richiestaAssistenzaField = value
                Me.RaisePropertyChanged("RichiestaAssistenza")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property Anomalie() As Long
            Get
                Return Me.anomalieField
            End Get
            Set
                Me.anomalieField = value
                Me.RaisePropertyChanged("Anomalie")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property Passive_NotificaDecorrenzaTermini() As Long
            Get
                Return Me.passive_NotificaDecorrenzaTerminiField
            End Get
            Set
                Me.passive_NotificaDecorrenzaTerminiField = value
                Me.RaisePropertyChanged("Passive_NotificaDecorrenzaTermini")
            End Set
        End Property
        
        ''' <summary>
        ''' Passive_TotaleFatture and Passive_TotaleSpazioOccupatoKB are plain counters like the
        ''' others; nothing in this class ties them together or derives one from another counter, so
        ''' each must be set on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property Passive_TotaleFatture() As Long
            Get
                Return Me.passive_TotaleFattureField
            End Get
            Set
                Me.passive_TotaleFattureField = value
                Me.RaisePropertyChanged("Passive_TotaleFatture")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last element in the class's sequence, so a new counter added after it would
        ''' take Order 14.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property Passive_TotaleSpazioOccupatoKB() As Long
            Get
                Return Me.passive_TotaleSpazioOccupatoKBField
            End Get
            Set
                Me.passive_TotaleSpazioOccupatoKBField = value
                Me.RaisePropertyChanged("Passive_TotaleSpazioOccupatoKB")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ElectronicInvoiceCounterAnomaliesData
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' OfficeCode carries no IsNullable flag, so a Nothing value is omitted from the XML, while
        ''' an empty string is written as an empty element.
        ''' </summary>
        Private officeCodeField As String
        
        ''' <summary>
        ''' PassiveInvoiceCounter is an Integer, capped at 2,147,483,647, while PassiveInvoiceKBSize
        ''' is a Long; a reply number beyond the Integer range makes deserialization fail instead of
        ''' being clipped.
        ''' </summary>
        Private passiveInvoiceCounterField As Integer
        
        Private passiveInvoiceKBSizeField As Long
        
        ''' <summary>
        ''' With IsNullable set, a Nothing value is written as an element marked xsi:nil="true"
        ''' rather than left out, and an incoming nil element reads back as Nothing; a value is
        ''' written in xs:dateTime form.
        ''' </summary>
        Private lastInvoiceDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' With XmlArray, the list is wrapped in a CustomerIds element holding one string child per
        ''' item. A Nothing array omits the wrapper, while an empty array writes an empty wrapper.
        ''' </summary>
        Private customerIdsField() As String
        
        Private companyIdsField() As String
        
        ''' <summary>
        ''' DontSignalUntil uses the same nil rule as LastInvoiceDate: Nothing round-trips as an
        ''' explicit nil element and is not confused with a missing one on output.
        ''' </summary>
        Private dontSignalUntilField As System.Nullable(Of Date)
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property OfficeCode() As String
            Get
                Return Me.officeCodeField
            End Get
            Set
                Me.officeCodeField = value
                Me.RaisePropertyChanged("OfficeCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property PassiveInvoiceCounter() As Integer
            Get
                Return Me.passiveInvoiceCounterField
            End Get
            Set
                Me.passiveInvoiceCounterField = value
                Me.RaisePropertyChanged("PassiveInvoiceCounter")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property PassiveInvoiceKBSize() As Long
            Get
                Return Me.passiveInvoiceKBSizeField
            End Get
            Set
                Me.passiveInvoiceKBSizeField = value
                Me.RaisePropertyChanged("PassiveInvoiceKBSize")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property LastInvoiceDate() As System.Nullable(Of Date)
            Get
                Return Me.lastInvoiceDateField
            End Get
            Set
                Me.lastInvoiceDateField = value
                Me.RaisePropertyChanged("LastInvoiceDate")
            End Set
        End Property
        
        ''' <summary>
        ''' The getter hands back the stored array itself, so changing an element in place does not
        ''' raise PropertyChanged; only assigning a new array notifies listeners.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=4)>  _
        Public Property CustomerIds() As String()
            Get
                Return Me.customerIdsField
            End Get
            Set
                Me.customerIdsField = value
                Me.RaisePropertyChanged("CustomerIds")
            End Set
        End Property
        
        ''' <summary>
        ''' CompanyIds is serialized like CustomerIds, as its own wrapper element after it; the
        ''' class does not relate the two lists or check that they match in length.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=5)>  _
        Public Property CompanyIds() As String()
            Get
                Return Me.companyIdsField
            End Get
            Set
                Me.companyIdsField = value
                Me.RaisePropertyChanged("CompanyIds")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property DontSignalUntil() As System.Nullable(Of Date)
            Get
                Return Me.dontSignalUntilField
            End Get
            Set
                Me.dontSignalUntilField = value
                Me.RaisePropertyChanged("DontSignalUntil")
            End Set
        End Property
        
        ''' <summary>
        ''' The event implements INotifyPropertyChanged.PropertyChanged, so code that holds the
        ''' object only through that interface can subscribe to the same notifications the setters
        ''' raise.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise notifications for its own properties. RaiseEvent
        ''' does nothing when no handler is attached, so setters also run cleanly while
        ''' XmlSerializer fills a fresh instance. Handlers run synchronously on the setter's thread,
        ''' and an exception thrown by a handler leaves the setter after the field has already been
        ''' changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ElectronicInvoiceCountersData
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' CustomerId is a plain Integer and is always emitted, 0 when unset, while PartnerId is
        ''' nullable so that "no partner" can be told apart from an id of 0.
        ''' </summary>
        Private customerIdField As Integer
        
        Private partnerIdField As System.Nullable(Of Integer)
        
        Private yearField As Short
        
        Private monthField As Byte
        
        Private activeInvoiceCounterField As Integer
        
        Private passiveInvoiceCounterField As Integer
        
        Private activeInvoiceKBSizeField As Long
        
        Private passiveInvoiceKBSizeField As Long
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property CustomerId() As Integer
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
                Me.RaisePropertyChanged("CustomerId")
            End Set
        End Property
        
        ''' <summary>
        ''' A PartnerId of Nothing is written as an explicit nil element placed between CustomerId
        ''' and Year, so the element is present even when there is no value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property PartnerId() As System.Nullable(Of Integer)
            Get
                Return Me.partnerIdField
            End Get
            Set
                Me.partnerIdField = value
                Me.RaisePropertyChanged("PartnerId")
            End Set
        End Property
        
        ''' <summary>
        ''' Year is a Short and Month a Byte, and neither setter checks its range: a Month of 13 is
        ''' stored and serialized as is, and a reply value above 255 for Month makes deserialization
        ''' fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Year() As Short
            Get
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
                Me.RaisePropertyChanged("Year")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Month() As Byte
            Get
                Return Me.monthField
            End Get
            Set
                Me.monthField = value
                Me.RaisePropertyChanged("Month")
            End Set
        End Property
        
        ''' <summary>
        ''' Active and passive invoice counts are Integers, while the two KB sizes below are Longs,
        ''' so sizes may exceed 2,147,483,647 even though counts may not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property ActiveInvoiceCounter() As Integer
            Get
                Return Me.activeInvoiceCounterField
            End Get
            Set
                Me.activeInvoiceCounterField = value
                Me.RaisePropertyChanged("ActiveInvoiceCounter")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property PassiveInvoiceCounter() As Integer
            Get
                Return Me.passiveInvoiceCounterField
            End Get
            Set
                Me.passiveInvoiceCounterField = value
                Me.RaisePropertyChanged("PassiveInvoiceCounter")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property ActiveInvoiceKBSize() As Long
            Get
                Return Me.activeInvoiceKBSizeField
            End Get
            Set
                Me.activeInvoiceKBSizeField = value
                Me.RaisePropertyChanged("ActiveInvoiceKBSize")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property PassiveInvoiceKBSize() As Long
            Get
                Return Me.passiveInvoiceKBSizeField
            End Get
            Set
                Me.passiveInvoiceKBSizeField = value
                Me.RaisePropertyChanged("PassiveInvoiceKBSize")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class RecipientCodeConversion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class performs no conversion itself; it only carries both strings side by side, so
        ''' NormalizedOfficeCode is exactly whatever the service or caller assigned.
        ''' </summary>
        Private originalRecipientCodeField As String
        
        Private normalizedOfficeCodeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property OriginalRecipientCode() As String
            Get
                Return Me.originalRecipientCodeField
            End Get
            Set
                Me.originalRecipientCodeField = value
                Me.RaisePropertyChanged("OriginalRecipientCode")
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing value here is omitted from the XML, so a reply without a normalized code reads
        ''' back as Nothing, not as an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NormalizedOfficeCode() As String
            Get
                Return Me.normalizedOfficeCodeField
            End Get
            Set
                Me.normalizedOfficeCodeField = value
                Me.RaisePropertyChanged("NormalizedOfficeCode")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CodiceUfficio
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Codice and Descrizione are free text with no length or format check in the setters.
        ''' </summary>
        Private codiceField As String
        
        Private descrizioneField As String
        
        Private riservatoField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Codice() As String
            Get
                Return Me.codiceField
            End Get
            Set
                Me.codiceField = value
                Me.RaisePropertyChanged("Codice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Descrizione() As String
            Get
                Return Me.descrizioneField
            End Get
            Set
                Me.descrizioneField = value
                Me.RaisePropertyChanged("Descrizione")
            End Set
        End Property
        
        ''' <summary>
        ''' Riservato is a non-nullable Boolean, so it is always written as true or false and reads
        ''' back as False when the element is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Riservato() As Boolean
            Get
                Return Me.riservatoField
            End Get
            Set
                Me.riservatoField = value
                Me.RaisePropertyChanged("Riservato")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Message
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every member of Message is a String, including the date, so the type stores exactly the
        ''' text it receives and imposes no format on it.
        ''' </summary>
        Private descriptionField As String
        
        Private userField As String
        
        Private dateField As String
        
        Private linkField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
                Me.RaisePropertyChanged("User")
            End Set
        End Property
        
        ''' <summary>
        ''' Date is bracketed because it is a Visual Basic keyword; the XML element name and the
        ''' notification string are plain "Date". Since the value is text, any code that needs a
        ''' real date must parse it and handle whatever format the service sends.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property [Date]() As String
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
                Me.RaisePropertyChanged("Date")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Link() As String
            Get
                Return Me.linkField
            End Get
            Set
                Me.linkField = value
                Me.RaisePropertyChanged("Link")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TemplateViewer
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' HeaderColor is stored as received; nothing here checks its format.
        ''' </summary>
        Private headerColorField As String
        
        Private headerImageField() As Byte
        
        Private headerImageNameField As String
        
        Private headerTextField As String
        
        Private headerUrlField As String
        
        Private headerMessagesField() As Message
        
        Private contentPopUpField As String
        
        Private urlContentPopUpField As String
        
        Private widthPxPopUpField As System.Nullable(Of Integer)
        
        Private heightPxPopUpField As System.Nullable(Of Integer)
        
        Private footerImageField() As Byte
        
        Private footerImageNameField As String
        
        Private footerTextField As String
        
        Private footerUrlField As String
        
        Private chatSupportField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property HeaderColor() As String
            Get
                Return Me.headerColorField
            End Get
            Set
                Me.headerColorField = value
                Me.RaisePropertyChanged("HeaderColor")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary makes the byte array travel as base64 text inside the element. A
        ''' Nothing array is omitted, and the getter returns the stored array, so in-place edits
        ''' raise no notification.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=1)>  _
        Public Property HeaderImage() As Byte()
            Get
                Return Me.headerImageField
            End Get
            Set
                Me.headerImageField = value
                Me.RaisePropertyChanged("HeaderImage")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property HeaderImageName() As String
            Get
                Return Me.headerImageNameField
            End Get
            Set
                Me.headerImageNameField = value
                Me.RaisePropertyChanged("HeaderImageName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property HeaderText() As String
            Get
                Return Me.headerTextField
            End Get
            Set
                Me.headerTextField = value
                Me.RaisePropertyChanged("HeaderText")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property HeaderUrl() As String
            Get
                Return Me.headerUrlField
            End Get
            Set
                Me.headerUrlField = value
                Me.RaisePropertyChanged("HeaderUrl")
            End Set
        End Property
        
        ''' <summary>
        ''' HeaderMessages is written as a HeaderMessages wrapper containing one Message element per
        ''' item, each laid out in Message's own field order; a Nothing array leaves the wrapper out
        ''' entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=5)>  _
        Public Property HeaderMessages() As Message()
            Get
                Return Me.headerMessagesField
            End Get
            Set
                Me.headerMessagesField = value
                Me.RaisePropertyChanged("HeaderMessages")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property ContentPopUp() As String
            Get
                Return Me.contentPopUpField
            End Get
            Set
                Me.contentPopUpField = value
                Me.RaisePropertyChanged("ContentPopUp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property UrlContentPopUp() As String
            Get
                Return Me.urlContentPopUpField
            End Get
            Set
                Me.urlContentPopUpField = value
                Me.RaisePropertyChanged("UrlContentPopUp")
            End Set
        End Property
        
        ''' <summary>
        ''' WidthPxPopUp and HeightPxPopUp are nullable, so Nothing, written as a nil element, stays
        ''' distinct from an explicit 0 pixels.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property WidthPxPopUp() As System.Nullable(Of Integer)
            Get
                Return Me.widthPxPopUpField
            End Get
            Set
                Me.widthPxPopUpField = value
                Me.RaisePropertyChanged("WidthPxPopUp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property HeightPxPopUp() As System.Nullable(Of Integer)
            Get
                Return Me.heightPxPopUpField
            End Get
            Set
                Me.heightPxPopUpField = value
                Me.RaisePropertyChanged("HeightPxPopUp")
            End Set
        End Property
        
        ''' <summary>
        ''' FooterImage follows the same base64 and reference rules as HeaderImage.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=10)>  _
        Public Property FooterImage() As Byte()
            Get
                Return Me.footerImageField
            End Get
            Set
                Me.footerImageField = value
                Me.RaisePropertyChanged("FooterImage")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property FooterImageName() As String
            Get
                Return Me.footerImageNameField
            End Get
            Set
                Me.footerImageNameField = value
                Me.RaisePropertyChanged("FooterImageName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property FooterText() As String
            Get
                Return Me.footerTextField
            End Get
            Set
                Me.footerTextField = value
                Me.RaisePropertyChanged("FooterText")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property FooterUrl() As String
            Get
                Return Me.footerUrlField
            End Get
            Set
                Me.footerUrlField = value
                Me.RaisePropertyChanged("FooterUrl")
            End Set
        End Property
        
        ''' <summary>
        ''' ChatSupport is the last element, at Order 14, and as a non-nullable Boolean it is always
        ''' emitted, False by default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property ChatSupport() As Boolean
            Get
                Return Me.chatSupportField
            End Get
            Set
                Me.chatSupportField = value
                Me.RaisePropertyChanged("ChatSupport")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and RaisePropertyChanged; listeners must subscribe to
        ''' every object separately, so a change inside a Message held in HeaderMessages does not
        ''' reach subscribers of the TemplateViewer.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
