' Declares data classes that XmlSerializer turns into XML elements and back for a web service's
' messages: credit-report information, report credit costs, report purchase requests, and monthly
' counters of electronic-invoice states. Every class holds one private backing field per property.
' Every setter stores the value and then raises PropertyChanged, so bound UI or other listeners
' see each assignment. The counter classes form an inheritance chain: common data, then the active
' data, then the draft data, each adding elements after those of its base. The classes hold no
' logic and check no input, so any range or consistency rule must be enforced by their callers.
Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
    
    ''' <summary>
    ''' Carries one credit-report record keyed by a VAT number. XmlType puts its elements in the
    ''' service namespace, and the Order values 0 to 6 fix the element sequence the serializer
    ''' writes and expects. Because Order is set on members here, XmlSerializer requires it on every
    ''' public member, so a new property without Order makes serializer construction fail.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CreditRankReportInfo
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed, so it stays Nothing until assigned, and a Nothing value is left out of
        ''' the XML rather than sent empty.
        ''' </summary>
        Private vatNumberField As String
        
        ''' <summary>
        ''' A plain Boolean is always serialized; when it is never set, False is sent, so a reader
        ''' cannot tell an unset flag from a real False.
        ''' </summary>
        Private isNewReportAvailableField As Boolean
        
        ''' <summary>
        ''' Non-nullable, so an unset value goes out as Date.MinValue instead of being omitted.
        ''' </summary>
        Private dateInsertField As Date
        
        ''' <summary>
        ''' Nullable and marked IsNullable on its property, so Nothing is written as an empty
        ''' element with xsi:nil="true" rather than dropped. The declared type allows a record to
        ''' have no date for a new report.
        ''' </summary>
        Private dateNewReportAvailableField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Serialized through XmlArray as a wrapper element with one child per item; a Nothing
        ''' array leaves the wrapper out, while an empty array writes an empty wrapper.
        ''' </summary>
        Private reportsField() As CreditRankReports
        
        Private companyInfoField As CreditRankCompanyInfo
        
        ''' <summary>
        ''' Holds the rating as a nullable enum, so "no rating" is a distinct state instead of
        ''' falling back to the enum's first member.
        ''' </summary>
        Private ratingField As System.Nullable(Of CompanyRating)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property VatNumber() As String
            Get
                Return Me.vatNumberField
            End Get
            Set
                Me.vatNumberField = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' listeners may get repeated notifications. The deserializer also goes through
                ' these setters, so reading a message raises one event per element it fills.
                Me.RaisePropertyChanged("VatNumber")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IsNewReportAvailable() As Boolean
            Get
                Return Me.isNewReportAvailableField
            End Get
            Set
                Me.isNewReportAvailableField = value
                Me.RaisePropertyChanged("IsNewReportAvailable")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property DateInsert() As Date
            Get
                Return Me.dateInsertField
            End Get
            Set
                Me.dateInsertField = value
                Me.RaisePropertyChanged("DateInsert")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property DateNewReportAvailable() As System.Nullable(Of Date)
            Get
                Return Me.dateNewReportAvailableField
            End Get
            Set
                ' Assigning Nothing clears the date and still notifies listeners, which lets a
                ' consumer react to the date being removed.
                Me.dateNewReportAvailableField = value
                Me.RaisePropertyChanged("DateNewReportAvailable")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=4)>  _
        Public Property Reports() As CreditRankReports()
            Get
                Return Me.reportsField
            End Get
            Set
                ' The caller's array reference is stored directly, so later changes to its
                ' elements change this object without raising PropertyChanged; only replacing the
                ' whole array notifies.
                Me.reportsField = value
                Me.RaisePropertyChanged("Reports")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property CompanyInfo() As CreditRankCompanyInfo
            Get
                Return Me.companyInfoField
            End Get
            Set
                ' Only the reference is stored; edits made inside the CreditRankCompanyInfo object
                ' later do not raise this class's event.
                Me.companyInfoField = value
                Me.RaisePropertyChanged("CompanyInfo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Rating() As System.Nullable(Of CompanyRating)
            Get
                Return Me.ratingField
            End Get
            Set
                ' On the wire a Nothing rating appears as a nil element in position 6, so readers
                ' must treat nil as "not rated" instead of as a parse error.
                Me.ratingField = value
                Me.RaisePropertyChanged("Rating")
            End Set
        End Property
        
        ''' <summary>
        ''' The single change event for this class. Listeners get the property name as a string,
        ''' which must match the property's real name for data binding to refresh the right value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and any derived types can raise the event. RaiseEvent does
        ''' nothing when no handler is attached, so the setters never have to check for listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CreditRankReportCreditCost
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Pairs one report type with its cost in credits; instances come in arrays under
        ''' CreditRankCreditsInfo.ReportCreditCosts, one entry per priced type.
        ''' </summary>
        Private reportTypeField As ReportType
        
        ''' <summary>
        ''' A plain Integer, always serialized, so a missing cost in the message reads as 0 and
        ''' looks like a free report.
        ''' </summary>
        Private creditCostField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ReportType() As ReportType
            Get
                Return Me.reportTypeField
            End Get
            Set
                Me.reportTypeField = value
                Me.RaisePropertyChanged("ReportType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property CreditCost() As Integer
            Get
                Return Me.creditCostField
            End Get
            Set
                Me.creditCostField = value
                ' Fires after the field update, so a handler that reads CreditCost inside the
                ' event already sees the new value.
                Me.RaisePropertyChanged("CreditCost")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SetCreditRankReportPurchaseRequest
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Names a report type and a VAT number for a purchase. Here the type is nullable, unlike
        ''' CreditRankReportCreditCost.ReportType, so a request can leave the type unspecified and
        ''' serialize it as a nil element.
        ''' </summary>
        Private reportTypeField As System.Nullable(Of ReportType)
        
        ''' <summary>
        ''' Nothing checks the format of the VAT number here; whatever string is set is sent as-is.
        ''' </summary>
        Private vatNumberField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property ReportType() As System.Nullable(Of ReportType)
            Get
                Return Me.reportTypeField
            End Get
            Set
                Me.reportTypeField = value
                ' Raised for both a real type and Nothing, so listeners must handle HasValue being
                ' False.
                Me.RaisePropertyChanged("ReportType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property VatNumber() As String
            Get
                Return Me.vatNumberField
            End Get
            Set
                Me.vatNumberField = value
                Me.RaisePropertyChanged("VatNumber")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CreditRankCreditsInfo
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Summarizes a credit account. The free reports are typed as purchase requests, so each
        ''' entry can carry a report type and a VAT number in the same shape a purchase uses.
        ''' </summary>
        Private freeReportsField() As SetCreditRankReportPurchaseRequest
        
        Private purchaseLinkField As String
        
        ''' <summary>
        ''' Nullable Long: Nothing is sent as nil and differs from a real count of 0 credits.
        ''' </summary>
        Private availableCreditsField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Defaults to False when never set, and together with TosText below it is stored
        ''' independently; no code here ties the flag to the text being present.
        ''' </summary>
        Private isTosRequiredField As Boolean
        
        Private tosTextField As String
        
        ''' <summary>
        ''' Array of CreditRankReportCreditCost items; with XmlArray and no item attribute each
        ''' child element takes the item type's name inside the ReportCreditCosts wrapper.
        ''' </summary>
        Private reportCreditCostsField() As CreditRankReportCreditCost
        
        ''' <summary>
        ''' Nullable, so an account without an expiry is sent as a nil element instead of
        ''' Date.MinValue.
        ''' </summary>
        Private expirationDateField As System.Nullable(Of Date)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property FreeReports() As SetCreditRankReportPurchaseRequest()
            Get
                Return Me.freeReportsField
            End Get
            Set
                Me.freeReportsField = value
                Me.RaisePropertyChanged("FreeReports")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property PurchaseLink() As String
            Get
                Return Me.purchaseLinkField
            End Get
            Set
                Me.purchaseLinkField = value
                Me.RaisePropertyChanged("PurchaseLink")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property AvailableCredits() As System.Nullable(Of Long)
            Get
                Return Me.availableCreditsField
            End Get
            Set
                Me.availableCreditsField = value
                ' Notifies on each set, including assigning Nothing, which signals that the credit
                ' count is no longer known.
                Me.RaisePropertyChanged("AvailableCredits")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property IsTosRequired() As Boolean
            Get
                Return Me.isTosRequiredField
            End Get
            Set
                Me.isTosRequiredField = value
                Me.RaisePropertyChanged("IsTosRequired")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property TosText() As String
            Get
                Return Me.tosTextField
            End Get
            Set
                Me.tosTextField = value
                Me.RaisePropertyChanged("TosText")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=5)>  _
        Public Property ReportCreditCosts() As CreditRankReportCreditCost()
            Get
                Return Me.reportCreditCostsField
            End Get
            Set
                Me.reportCreditCostsField = value
                ' Swapping in a new array notifies, but appending to or editing the current array
                ' does not.
                Me.RaisePropertyChanged("ReportCreditCosts")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property ExpirationDate() As System.Nullable(Of Date)
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
                ' The last element, Order 6, so it is written after ReportCreditCosts in every
                ' message from this class.
                Me.RaisePropertyChanged("ExpirationDate")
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
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ActiveElectronicInvoiceStateCountersData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DraftElectronicInvoiceStateCountersData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoiceStateCountersAllData))>  _
    Public Class ElectronicInvoiceStateCountersCommonData
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Base of the invoice-counter chain: identity of the customer and period plus notification
        ''' counters. XmlInclude lists the derived types so that an instance of any of them can be
        ''' written and read where this base type is declared, tagged with xsi:type. The derived
        ''' classes declare no event of their own and raise changes through this class's
        ''' RaisePropertyChanged.
        ''' </summary>
        Private codiceClienteField As String
        
        Private partitaIvaField As String
        
        Private codiceFiscaleField As String
        
        Private ragioneSocialeField As String
        
        ''' <summary>
        ''' The year is a Short while the month number is an Integer; both are always serialized, so
        ''' unset values go out as 0.
        ''' </summary>
        Private annoField As Short
        
        ''' <summary>
        ''' No range check is made, so values outside 1 to 12 are accepted and sent unchanged.
        ''' </summary>
        Private numeroMeseField As Integer
        
        ''' <summary>
        ''' The month name is stored apart from NumeroMese and nothing here keeps the two
        ''' consistent; setting one does not update the other.
        ''' </summary>
        Private meseField As String
        
        ''' <summary>
        ''' This and the following counters are Long, always serialized, and default to 0, so a
        ''' counter that is never filled cannot be told apart from a real zero.
        ''' </summary>
        Private ricevutaDiConsegnaField As Long
        
        Private notificaScartoField As Long
        
        Private notificaMancataConsegnaField As Long
        
        Private notificaEsitoCedenteField As Long
        
        ''' <summary>
        ''' The Accettazione and Rifiuto counters are separate fields with no sum check against
        ''' NotificaEsitoCedente; whatever the sender supplies is kept as-is.
        ''' </summary>
        Private notificaEsitoCedente_AccettazioneField As Long
        
        Private notificaEsitoCedente_RifiutoField As Long
        
        Private notificaFileDeiMetadatiField As Long
        
        Private notificaEsitoCessionarioField As Long
        
        Private notificaEsitoCessionario_AccettazioneField As Long
        
        ''' <summary>
        ''' The field and property name drop the word "Esito" used by its neighbours, and the XML
        ''' element takes this exact name, so renaming it would change the wire format.
        ''' </summary>
        Private notificaCessionario_RifiutoField As Long
        
        Private notificaScartoCessionarioField As Long
        
        Private notificaImpossibilitaRecapitoField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property CodiceCliente() As String
            Get
                Return Me.codiceClienteField
            End Get
            Set
                Me.codiceClienteField = value
                ' The string passed here names the property; a rename must update both the
                ' property and this literal, or listeners will be told about a property that does
                ' not exist.
                Me.RaisePropertyChanged("CodiceCliente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property PartitaIva() As String
            Get
                Return Me.partitaIvaField
            End Get
            Set
                Me.partitaIvaField = value
                Me.RaisePropertyChanged("PartitaIva")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property CodiceFiscale() As String
            Get
                Return Me.codiceFiscaleField
            End Get
            Set
                Me.codiceFiscaleField = value
                Me.RaisePropertyChanged("CodiceFiscale")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property RagioneSociale() As String
            Get
                Return Me.ragioneSocialeField
            End Get
            Set
                Me.ragioneSocialeField = value
                Me.RaisePropertyChanged("RagioneSociale")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property Anno() As Short
            Get
                Return Me.annoField
            End Get
            Set
                Me.annoField = value
                ' Raised even when the year is unchanged, as in every setter of this chain.
                Me.RaisePropertyChanged("Anno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property NumeroMese() As Integer
            Get
                Return Me.numeroMeseField
            End Get
            Set
                Me.numeroMeseField = value
                Me.RaisePropertyChanged("NumeroMese")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property Mese() As String
            Get
                Return Me.meseField
            End Get
            Set
                Me.meseField = value
                Me.RaisePropertyChanged("Mese")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property RicevutaDiConsegna() As Long
            Get
                Return Me.ricevutaDiConsegnaField
            End Get
            Set
                Me.ricevutaDiConsegnaField = value
                Me.RaisePropertyChanged("RicevutaDiConsegna")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property NotificaScarto() As Long
            Get
                Return Me.notificaScartoField
            End Get
            Set
                Me.notificaScartoField = value
                Me.RaisePropertyChanged("NotificaScarto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property NotificaMancataConsegna() As Long
            Get
                Return Me.notificaMancataConsegnaField
            End Get
            Set
                Me.notificaMancataConsegnaField = value
                Me.RaisePropertyChanged("NotificaMancataConsegna")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property NotificaEsitoCedente() As Long
            Get
                Return Me.notificaEsitoCedenteField
            End Get
            Set
                Me.notificaEsitoCedenteField = value
                Me.RaisePropertyChanged("NotificaEsitoCedente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property NotificaEsitoCedente_Accettazione() As Long
            Get
                Return Me.notificaEsitoCedente_AccettazioneField
            End Get
            Set
                Me.notificaEsitoCedente_AccettazioneField = value
                ' The underscore is part of the element name that XmlSerializer uses, so the
                ' contract depends on this spelling.
                Me.RaisePropertyChanged("NotificaEsitoCedente_Accettazione")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property NotificaEsitoCedente_Rifiuto() As Long
            Get
                Return Me.notificaEsitoCedente_RifiutoField
            End Get
            Set
                Me.notificaEsitoCedente_RifiutoField = value
                Me.RaisePropertyChanged("NotificaEsitoCedente_Rifiuto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property NotificaFileDeiMetadati() As Long
            Get
                Return Me.notificaFileDeiMetadatiField
            End Get
            Set
                Me.notificaFileDeiMetadatiField = value
                Me.RaisePropertyChanged("NotificaFileDeiMetadati")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property NotificaEsitoCessionario() As Long
            Get
                Return Me.notificaEsitoCessionarioField
            End Get
            Set
                Me.notificaEsitoCessionarioField = value
                Me.RaisePropertyChanged("NotificaEsitoCessionario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property NotificaEsitoCessionario_Accettazione() As Long
            Get
                Return Me.notificaEsitoCessionario_AccettazioneField
            End Get
            Set
                Me.notificaEsitoCessionario_AccettazioneField = value
                Me.RaisePropertyChanged("NotificaEsitoCessionario_Accettazione")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property NotificaCessionario_Rifiuto() As Long
            Get
                Return Me.notificaCessionario_RifiutoField
            End Get
            Set
                Me.notificaCessionario_RifiutoField = value
                Me.RaisePropertyChanged("NotificaCessionario_Rifiuto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property NotificaScartoCessionario() As Long
            Get
                Return Me.notificaScartoCessionarioField
            End Get
            Set
                Me.notificaScartoCessionarioField = value
                Me.RaisePropertyChanged("NotificaScartoCessionario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property NotificaImpossibilitaRecapito() As Long
            Get
                Return Me.notificaImpossibilitaRecapitoField
            End Get
            Set
                Me.notificaImpossibilitaRecapitoField = value
                ' Order 18 is the last element of the base type, and the derived types' elements
                ' are written after it.
                Me.RaisePropertyChanged("NotificaImpossibilitaRecapito")
            End Set
        End Property
        
        ''' <summary>
        ''' Shared by the whole chain: the active and draft classes inherit this event and add none,
        ''' so one subscription to a derived instance gets changes from all levels.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected rather than Private so derived setters can reuse it; making it Private would
        ''' break those setters at compile time.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DraftElectronicInvoiceStateCountersData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoiceStateCountersAllData))>  _
    Public Class ActiveElectronicInvoiceStateCountersData
        Inherits ElectronicInvoiceStateCountersCommonData
        
        ''' <summary>
        ''' Adds counters for active invoices on top of the common data. Order restarts at 0 here
        ''' because it is counted within each declaring class; XmlSerializer writes the base class's
        ''' elements first, then these. Its XmlInclude lists the further derived types so they can
        ''' stand where this type is declared.
        ''' </summary>
        Private clonateField As Long
        
        Private riemesseField As Long
        
        Private daControllareField As Long
        
        Private controllateField As Long
        
        Private pagateField As Long
        
        Private insoluteField As Long
        
        Private anticipataBancaField As Long
        
        Private recuperoCreditiField As Long
        
        ''' <summary>
        ''' The Attive_ prefix belongs to the element name; it is kept apart from the base class's
        ''' notification counters though the names look alike.
        ''' </summary>
        Private attive_NotificaDecorrenzaTerminiField As Long
        
        ''' <summary>
        ''' A total that the code does not compute from the other counters; it is taken from the
        ''' message or set by the caller.
        ''' </summary>
        Private attive_TotaleFattureField As Long
        
        ''' <summary>
        ''' Occupied space in kilobytes, going by the name; being a Long it leaves ample room for
        ''' large archives.
        ''' </summary>
        Private attive_TotaleSpazioOccupatoKBField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Clonate() As Long
            Get
                Return Me.clonateField
            End Get
            Set
                Me.clonateField = value
                ' Calls the inherited protected method, so the event raised is the base class's
                ' PropertyChanged with this derived property's name.
                Me.RaisePropertyChanged("Clonate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Riemesse() As Long
            Get
                Return Me.riemesseField
            End Get
            Set
                Me.riemesseField = value
                Me.RaisePropertyChanged("Riemesse")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property DaControllare() As Long
            Get
                Return Me.daControllareField
            End Get
            Set
                Me.daControllareField = value
                Me.RaisePropertyChanged("DaControllare")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Controllate() As Long
            Get
                Return Me.controllateField
            End Get
            Set
                Me.controllateField = value
                Me.RaisePropertyChanged("Controllate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property Pagate() As Long
            Get
                Return Me.pagateField
            End Get
            Set
                Me.pagateField = value
                Me.RaisePropertyChanged("Pagate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Insolute() As Long
            Get
                Return Me.insoluteField
            End Get
            Set
                Me.insoluteField = value
                ' Set and raised on its own; nothing here checks it against Pagate or
                ' Attive_TotaleFatture.
                Me.RaisePropertyChanged("Insolute")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property AnticipataBanca() As Long
            Get
                Return Me.anticipataBancaField
            End Get
            Set
                Me.anticipataBancaField = value
                Me.RaisePropertyChanged("AnticipataBanca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property RecuperoCrediti() As Long
            Get
                Return Me.recuperoCreditiField
            End Get
            Set
                Me.recuperoCreditiField = value
                Me.RaisePropertyChanged("RecuperoCrediti")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property Attive_NotificaDecorrenzaTermini() As Long
            Get
                Return Me.attive_NotificaDecorrenzaTerminiField
            End Get
            Set
                Me.attive_NotificaDecorrenzaTerminiField = value
                ' Raised with the full prefixed name, which is the name binding code must use.
                Me.RaisePropertyChanged("Attive_NotificaDecorrenzaTermini")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property Attive_TotaleFatture() As Long
            Get
                Return Me.attive_TotaleFattureField
            End Get
            Set
                Me.attive_TotaleFattureField = value
                Me.RaisePropertyChanged("Attive_TotaleFatture")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property Attive_TotaleSpazioOccupatoKB() As Long
            Get
                Return Me.attive_TotaleSpazioOccupatoKBField
            End Get
            Set
                Me.attive_TotaleSpazioOccupatoKBField = value
                ' The last element at this level, Order 10, written after all common-data
                ' elements.
                Me.RaisePropertyChanged("Attive_TotaleSpazioOccupatoKB")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoiceStateCountersAllData))>  _
    Public Class DraftElectronicInvoiceStateCountersData
        Inherits ActiveElectronicInvoiceStateCountersData
        
        ''' <summary>
        ''' Adds draft counters as the third level, so an instance carries the common, active and
        ''' draft elements in that order. Its XmlInclude lists one further type so that type can be
        ''' serialized where this one is declared.
        ''' </summary>
        Private bozze_InseriteField As Long
        
        Private bozze_DaInviareField As Long
        
        ''' <summary>
        ''' Like the other counters, a plain Long that defaults to 0 and is always serialized.
        ''' </summary>
        Private bozze_AutorizzateField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Bozze_Inserite() As Long
            Get
                Return Me.bozze_InseriteField
            End Get
            Set
                Me.bozze_InseriteField = value
                ' Goes through the base RaisePropertyChanged inherited two levels up, so a
                ' listener attached to the base event sees draft changes too.
                Me.RaisePropertyChanged("Bozze_Inserite")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Bozze_DaInviare() As Long
            Get
                Return Me.bozze_DaInviareField
            End Get
            Set
                Me.bozze_DaInviareField = value
                ' No link to Bozze_Inserite is kept; the counts can be set in any order and with
                ' any values.
                Me.RaisePropertyChanged("Bozze_DaInviare")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Bozze_Autorizzate() As Long
            Get
                Return Me.bozze_AutorizzateField
            End Get
            Set
                Me.bozze_AutorizzateField = value
                ' Order 2 makes this the last element of a draft counters message, after every
                ' inherited element.
                Me.RaisePropertyChanged("Bozze_Autorizzate")
            End Set
        End Property
    End Class
    
End Namespace
