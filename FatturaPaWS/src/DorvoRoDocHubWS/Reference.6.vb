' Defines XML-serializable request, filter and response classes for an electronic invoice web
' service, each a plain holder whose public properties wrap private fields. Every property setter
' stores the new value and then raises PropertyChanged with that property's own name, so bound
' views or other listeners see each assignment, including a repeated assignment of an unchanged
' value, since no setter compares old and new values. The XmlElement and XmlArray Order values fix
' the element sequence, and in a derived class the serializer writes the base class elements
' first, then the derived ones in their own Order. XmlInclude on the Email, Send and
' StandardListResponse bases lets a member declared as a base type carry a SendEmail, SendInvoice
' or SendInvoiceResponse instance.
Option Strict On
Option Explicit On


Namespace DorvoRoDocHubWS
    
    ''' <summary>
    ''' XmlType sets only the namespace, so the XML type name is taken from the class name, and
    ''' renaming the class changes the name the service sees. DebuggerStepThrough makes the debugger
    ''' step over these accessors rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceFilter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nullable so a filter can leave the identifier unset. Because its element has IsNullable
        ''' true, an unset value is still written, as an empty element marked xsi:nil, instead of
        ''' being left out.
        ''' </summary>
        Private idSdiField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' A plain string with no IsNullable flag, so a Nothing value produces no element at all,
        ''' while an empty string produces an empty element.
        ''' </summary>
        Private filenameZipField As String
        
        Private filenameInvoiceField As String
        
        ''' <summary>
        ''' Start and end of the filter's date criteria. Each is written as an xsi:nil element when
        ''' unset, so either end can be left open independently of the other.
        ''' </summary>
        Private dateStartField As System.Nullable(Of Date)
        
        Private dateEndField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Wrapped in Nullable so that "no storage status chosen" can be told apart from every
        ''' actual StatoArchiviazione value, including its default.
        ''' </summary>
        Private statusLegalStorageField As System.Nullable(Of StatoArchiviazione)
        
        ''' <summary>
        ''' Unlike the nullable flags below, this Boolean and the next can't be unset: they are
        ''' always serialized, and a new instance sends False for both.
        ''' </summary>
        Private dataCustomerServicesConsumptionField As Boolean
        
        Private dataFullInvoicesField As Boolean
        
        ''' <summary>
        ''' Tri-state: Nothing sends xsi:nil, True and False send explicit values.
        ''' </summary>
        Private proformaField As System.Nullable(Of Boolean)
        
        Private isCoworkerField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' The only free-text status criterion, written as a string element and omitted when
        ''' Nothing.
        ''' </summary>
        Private stateDataProcessingField As String
        
        ''' <summary>
        ''' Nullable integer state, sent as xsi:nil when unset, so zero remains a real value that
        ''' can be sent.
        ''' </summary>
        Private sqsStateField As System.Nullable(Of Integer)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property IdSdi() As System.Nullable(Of Long)
            Get
                ' Returns the stored field as is; no getter here substitutes a default or
                ' validates.
                Return Me.idSdiField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads IdSdi
                ' inside its PropertyChanged callback already sees the new value.
                Me.idSdiField = value
                ' The name passed must match the property name exactly; listeners that match on it
                ' would otherwise miss the change. Each setter below follows the same
                ' store-then-notify order.
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FilenameZip() As String
            Get
                Return Me.filenameZipField
            End Get
            Set
                Me.filenameZipField = value
                Me.RaisePropertyChanged("FilenameZip")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property FilenameInvoice() As String
            Get
                Return Me.filenameInvoiceField
            End Get
            Set
                Me.filenameInvoiceField = value
                Me.RaisePropertyChanged("FilenameInvoice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property DateStart() As System.Nullable(Of Date)
            Get
                Return Me.dateStartField
            End Get
            Set
                ' No check ties DateStart to DateEnd, so a start later than the end is stored and
                ' sent unchanged.
                Me.dateStartField = value
                Me.RaisePropertyChanged("DateStart")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property DateEnd() As System.Nullable(Of Date)
            Get
                Return Me.dateEndField
            End Get
            Set
                Me.dateEndField = value
                Me.RaisePropertyChanged("DateEnd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property StatusLegalStorage() As System.Nullable(Of StatoArchiviazione)
            Get
                Return Me.statusLegalStorageField
            End Get
            Set
                ' Assigning Nothing clears the status and still raises PropertyChanged.
                Me.statusLegalStorageField = value
                Me.RaisePropertyChanged("StatusLegalStorage")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property DataCustomerServicesConsumption() As Boolean
            Get
                Return Me.dataCustomerServicesConsumptionField
            End Get
            Set
                Me.dataCustomerServicesConsumptionField = value
                Me.RaisePropertyChanged("DataCustomerServicesConsumption")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property DataFullInvoices() As Boolean
            Get
                Return Me.dataFullInvoicesField
            End Get
            Set
                Me.dataFullInvoicesField = value
                Me.RaisePropertyChanged("DataFullInvoices")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property Proforma() As System.Nullable(Of Boolean)
            Get
                Return Me.proformaField
            End Get
            Set
                Me.proformaField = value
                Me.RaisePropertyChanged("Proforma")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property IsCoworker() As System.Nullable(Of Boolean)
            Get
                Return Me.isCoworkerField
            End Get
            Set
                Me.isCoworkerField = value
                Me.RaisePropertyChanged("IsCoworker")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property StateDataProcessing() As String
            Get
                Return Me.stateDataProcessingField
            End Get
            Set
                Me.stateDataProcessingField = value
                Me.RaisePropertyChanged("StateDataProcessing")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property SqsState() As System.Nullable(Of Integer)
            Get
                Return Me.sqsStateField
            End Get
            Set
                Me.sqsStateField = value
                Me.RaisePropertyChanged("SqsState")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged. A VB RaiseEvent with no subscribed handler does
        ''' nothing, so the setters work the same with or without listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so code inside the class, and any class derived from it, can raise the event.
        ''' The property name is passed through unchanged to PropertyChangedEventArgs.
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
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SendInvoiceResponse)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class StandardListResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Base for SendInvoiceResponse. Its two elements, the result code at Order 0 and the
        ''' message list at Order 1, come before the derived class's elements on the wire.
        ''' </summary>
        Private resultCodeField As ResultCode
        
        ''' <summary>
        ''' String array under XmlArray: the serializer writes one wrapper element with a child
        ''' element per entry. A Nothing array writes no element, and an empty array writes an empty
        ''' wrapper.
        ''' </summary>
        Private resultMessageField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ResultCode() As ResultCode
            Get
                ' Any caller that deserializes a response reads the outcome here first; the
                ' derived SendInvoiceResponse inherits it unchanged.
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
                Me.RaisePropertyChanged("ResultCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property ResultMessage() As String()
            Get
                Return Me.resultMessageField
            End Get
            Set
                ' The array reference is stored as given, so changing its entries later raises no
                ' PropertyChanged; only assigning a new array does.
                Me.resultMessageField = value
                Me.RaisePropertyChanged("ResultMessage")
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class SendInvoiceResponse
        Inherits StandardListResponse
        
        ''' <summary>
        ''' Order numbering restarts at 0 in this derived class. The serializer still places these
        ''' elements after ResultCode and ResultMessage, because the base class's members come
        ''' first.
        ''' </summary>
        Private idSdiField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Nullable date that is written as xsi:nil when not set, so a response with no date still
        ''' carries the element.
        ''' </summary>
        Private dateSdiField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Not wrapped in Nullable and its element has no IsNullable flag, unlike IdSdi and DateSdi
        ''' above.
        ''' </summary>
        Private statusEmailField As StatusEmail
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property IdSdi() As System.Nullable(Of Long)
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                ' Calls the inherited protected RaisePropertyChanged, so the notice goes out
                ' through the base class's single PropertyChanged event; this class declares no
                ' event of its own.
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property DateSdi() As System.Nullable(Of Date)
            Get
                Return Me.dateSdiField
            End Get
            Set
                Me.dateSdiField = value
                Me.RaisePropertyChanged("DateSdi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property StatusEmail() As StatusEmail
            Get
                Return Me.statusEmailField
            End Get
            Set
                Me.statusEmailField = value
                Me.RaisePropertyChanged("StatusEmail")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SendEmail)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Email
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Plain Boolean, always serialized and False on a new instance. Its element comes before
        ''' the address list because of Order 0.
        ''' </summary>
        Private sendField As Boolean
        
        ''' <summary>
        ''' Array of address strings written under an XmlArray wrapper; Nothing omits the wrapper
        ''' and an empty array sends it with no children.
        ''' </summary>
        Private addressField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Send() As Boolean
            Get
                Return Me.sendField
            End Get
            Set
                Me.sendField = value
                Me.RaisePropertyChanged("Send")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property Address() As String()
            Get
                Return Me.addressField
            End Get
            Set
                ' Stores the caller's array reference; later edits to its entries go out on the
                ' next serialization but raise no PropertyChanged here.
                Me.addressField = value
                Me.RaisePropertyChanged("Address")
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class SendEmail
        Inherits Email
        
        ''' <summary>
        ''' A non-nullable Long, unlike the IdSdi members of the filters and of SendInvoiceResponse,
        ''' so it is always written and is 0 on a new instance. As a derived-class member it follows
        ''' Send and Address on the wire.
        ''' </summary>
        Private idSdiField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdSdi() As Long
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                ' Raised through Email's protected RaisePropertyChanged, so a listener attached to
                ' the Email event also receives IdSdi changes on a SendEmail.
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Info
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Three identity strings, each omitted from the XML when Nothing. The Order values fix
        ''' them as IdUser, FiscalCode, Application.
        ''' </summary>
        Private idUserField As String
        
        Private fiscalCodeField As String
        
        Private applicationField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdUser() As String
            Get
                Return Me.idUserField
            End Get
            Set
                Me.idUserField = value
                Me.RaisePropertyChanged("IdUser")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FiscalCode() As String
            Get
                Return Me.fiscalCodeField
            End Get
            Set
                Me.fiscalCodeField = value
                Me.RaisePropertyChanged("FiscalCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Application() As String
            Get
                Return Me.applicationField
            End Get
            Set
                Me.applicationField = value
                Me.RaisePropertyChanged("Application")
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
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SendInvoice)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Send
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Base for SendInvoice. Its file name and signing flag are serialized before every
        ''' SendInvoice element.
        ''' </summary>
        Private filenameField As String
        
        ''' <summary>
        ''' Always written, False unless set.
        ''' </summary>
        Private toSignField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
                Me.RaisePropertyChanged("Filename")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ToSign() As Boolean
            Get
                Return Me.toSignField
            End Get
            Set
                Me.toSignField = value
                Me.RaisePropertyChanged("ToSign")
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class SendInvoice
        Inherits Send
        
        ''' <summary>
        ''' Holds a reference to an Info object. Changes made to that Info's properties raise Info's
        ''' own PropertyChanged, not this object's; only replacing the whole reference notifies
        ''' here.
        ''' </summary>
        Private paramInfoField As Info
        
        ''' <summary>
        ''' Declared as Email, but because Email carries XmlInclude for SendEmail, a SendEmail can
        ''' be assigned here. The serializer then writes it with an xsi:type attribute so the
        ''' receiver can rebuild the derived type.
        ''' </summary>
        Private paramEmailField As Email
        
        ''' <summary>
        ''' Sent as a string element and omitted when Nothing. This class does not generate or check
        ''' it.
        ''' </summary>
        Private idTransactionField As String
        
        ''' <summary>
        ''' Same tri-state pattern as the filter's Proforma: Nothing is sent as xsi:nil, distinct
        ''' from an explicit False.
        ''' </summary>
        Private proformaField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Nullable flag with IsNullable true, so it is written as xsi:nil when unset instead of
        ''' defaulting to False.
        ''' </summary>
        Private autoInvoiceTD01Field As System.Nullable(Of Boolean)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property paramInfo() As Info
            Get
                Return Me.paramInfoField
            End Get
            Set
                Me.paramInfoField = value
                ' The notice uses the lowercase name paramInfo, matching the property name exactly
                ' as declared; listeners matching on name must use the same spelling.
                Me.RaisePropertyChanged("paramInfo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property paramEmail() As Email
            Get
                Return Me.paramEmailField
            End Get
            Set
                Me.paramEmailField = value
                Me.RaisePropertyChanged("paramEmail")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property IdTransaction() As String
            Get
                Return Me.idTransactionField
            End Get
            Set
                Me.idTransactionField = value
                Me.RaisePropertyChanged("IdTransaction")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Proforma() As System.Nullable(Of Boolean)
            Get
                Return Me.proformaField
            End Get
            Set
                Me.proformaField = value
                Me.RaisePropertyChanged("Proforma")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property AutoInvoiceTD01() As System.Nullable(Of Boolean)
            Get
                Return Me.autoInvoiceTD01Field
            End Get
            Set
                Me.autoInvoiceTD01Field = value
                Me.RaisePropertyChanged("AutoInvoiceTD01")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class GetServicePackageInfoRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Not nullable, so the category's default value is sent when it is never assigned.
        ''' </summary>
        Private serviceCategoryField As ServiceCategory
        
        ''' <summary>
        ''' Boolean flag, always sent, False unless set.
        ''' </summary>
        Private getHistoryField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ServiceCategory() As ServiceCategory
            Get
                Return Me.serviceCategoryField
            End Get
            Set
                Me.serviceCategoryField = value
                Me.RaisePropertyChanged("ServiceCategory")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property GetHistory() As Boolean
            Get
                Return Me.getHistoryField
            End Get
            Set
                Me.getHistoryField = value
                Me.RaisePropertyChanged("GetHistory")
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceEmailFilter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Two strings and a nullable identifier: the strings are dropped when Nothing, while an
        ''' unset IdSdi is sent as xsi:nil.
        ''' </summary>
        Private idInvoiceField As String
        
        Private securityCodeField As String
        
        Private idSdiField As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdInvoice() As String
            Get
                Return Me.idInvoiceField
            End Get
            Set
                Me.idInvoiceField = value
                Me.RaisePropertyChanged("IdInvoice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property SecurityCode() As String
            Get
                Return Me.securityCodeField
            End Get
            Set
                ' Stored and sent as given; this class does not check its format.
                Me.securityCodeField = value
                Me.RaisePropertyChanged("SecurityCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property IdSdi() As System.Nullable(Of Long)
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                Me.RaisePropertyChanged("IdSdi")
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class EmailBlackListFilter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A single address string, unlike the array on Email, and omitted from the XML when
        ''' Nothing.
        ''' </summary>
        Private addressField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set
                ' Setting the same address again still raises PropertyChanged, as no setter in
                ' this file checks for equality.
                Me.addressField = value
                Me.RaisePropertyChanged("Address")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
