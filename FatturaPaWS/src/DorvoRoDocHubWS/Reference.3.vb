' Defines the data classes whose instances XmlSerializer turns into, and rebuilds from, the XML
' elements of a web service's request and response bodies. Every class has the same shape: private
' backing fields, public properties whose setters store the value and then raise PropertyChanged,
' and a protected RaisePropertyChanged helper that sends the notification. XmlElement Order
' numbers fix the element sequence within each class, and IsNullable marks the members that are
' written as explicit nil elements when they hold no value. ParametriServizioConservazione holds a
' ParametriSdC and a ParametriCustomSdC, so serializing it writes both as nested child elements.
' No state is shared between classes or between instances, and each instance keeps its own list of
' subscribers.
Option Strict On
Option Explicit On


Namespace DorvoRoDocHubWS
    
    ''' <summary>
    ''' Request body carrying an invoice identifier and a new total. XmlType puts both child
    ''' elements in the namespace given there, so the other side of the exchange must use that same
    ''' namespace or the elements will not bind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SetInvoiceTotalRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Long, so an instance that never had IdSdi set still serializes the element with 0,
        ''' because value types cannot be left out.
        ''' </summary>
        Private idSdiField As Long
        
        ''' <summary>
        ''' Decimal keeps the total exact in base ten and is written as an xs:decimal element. The
        ''' default is 0, and that value is sent if NewTotal is never assigned.
        ''' </summary>
        Private newTotalField As Decimal
        
        ''' <summary>
        ''' Order 0 puts IdSdi first in the element sequence. Once any member of a class sets Order,
        ''' the serializer needs it on every serialized member, so a new property here must get its
        ''' own Order number too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdSdi() As Long
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                ' Raised after the field is stored, so a handler that reads IdSdi back sees the
                ' new value. No old and new values are compared, so assigning the same number
                ' again still raises the event.
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places NewTotal after IdSdi. Swapping the two numbers changes the XML layout the
        ''' other side receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NewTotal() As Decimal
            Get
                Return Me.newTotalField
            End Get
            Set
                Me.newTotalField = value
                Me.RaisePropertyChanged("NewTotal")
            End Set
        End Property
        
        ''' <summary>
        ''' The VB compiler backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly. Handlers attach here through AddHandler or through
        ''' INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter with the property name as a literal string. Renaming a property
        ''' without also updating that string makes handlers receive the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local before the test. If another thread removes the
            ' last handler between the test and the call, the local still holds the earlier list,
            ' so the invocation does not hit Nothing.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the notification is skipped. That is
            ' the usual case while the serializer fills a freshly created instance through these
            ' same setters.
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Parameter object linking an invoice, given as a string, and a customer number to an optional
    ''' coworker number. Each setter follows the store-then-notify pattern described for
    ''' SetInvoiceTotalRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SetCoworkerIdForInvoiceParam
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A String left as Nothing is omitted from the XML entirely, because this element does not
        ''' set IsNullable. An empty string is written as an empty element instead.
        ''' </summary>
        Private invoiceIdField As String
        
        ''' <summary>
        ''' Plain Integer, so CustomerId is always written, and 0 is sent when it was never set.
        ''' </summary>
        Private customerIdField As Integer
        
        ''' <summary>
        ''' Nullable lets a caller send no coworker at all. Together with IsNullable on the
        ''' property, an empty value becomes an element with xsi:nil set to true rather than a
        ''' missing element.
        ''' </summary>
        Private coworkerIdField As System.Nullable(Of Integer)
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property InvoiceId() As String
            Get
                Return Me.invoiceIdField
            End Get
            Set
                Me.invoiceIdField = value
                Me.RaisePropertyChanged("InvoiceId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
        ''' IsNullable:=true makes the nil marker explicit. For example, CoworkerId = Nothing
        ''' serializes as a CoworkerId element with xsi:nil="true", and reading such an element back
        ''' gives a Nullable with HasValue False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CoworkerId() As System.Nullable(Of Integer)
            Get
                Return Me.coworkerIdField
            End Get
            Set
                Me.coworkerIdField = value
                ' Also raised when the value is set to Nothing, so handlers must allow CoworkerId
                ' to have no value.
                Me.RaisePropertyChanged("CoworkerId")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same delegate-copy pattern as the other classes. Each class carries its own copy of this
        ''' helper because they share no base class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Filter object made of an optional customer number, two code strings and a ServiceType value,
    ''' sent as four ordered elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AwsS3StorageReplicaFilter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nullable, so a filter can go without a customer number. With IsNullable set, that
        ''' absence travels as a nil element.
        ''' </summary>
        Private idCustomerField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' String fields without IsNullable: Nothing leaves the element out, while an empty string
        ''' sends an empty element. The receiver can tell these two cases apart.
        ''' </summary>
        Private fiscalCodeField As String
        
        Private vatCodeField As String
        
        Private serviceField As ServiceType
        
        ''' <summary>
        ''' Order 0. The remaining properties follow at Orders 1 to 3 in declaration order, which
        ''' matches the order the serializer writes them in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property IdCustomer() As System.Nullable(Of Integer)
            Get
                Return Me.idCustomerField
            End Get
            Set
                Me.idCustomerField = value
                Me.RaisePropertyChanged("IdCustomer")
            End Set
        End Property
        
        ''' <summary>
        ''' FiscalCode goes second and VatCode third. Both travel as plain strings with no format
        ''' check applied in this class.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property VatCode() As String
            Get
                Return Me.vatCodeField
            End Get
            Set
                Me.vatCodeField = value
                Me.RaisePropertyChanged("VatCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Service is last in the sequence. Its XML form comes from the ServiceType declaration,
        ''' not from anything in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Service() As ServiceType
            Get
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
                ' Notifies after the assignment, the same as the other setters, so subscribers see
                ' the updated Service.
                Me.RaisePropertyChanged("Service")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Parameters grouped around an optional signer number, two nested parameter objects and a
    ''' warning text. Serializing an instance walks into both nested objects, so one call writes the
    ''' whole tree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ParametriServizioConservazione
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nullable(Of Integer) here, whereas ParametriSoggettoFirmatario declares IdFirmatario as
        ''' String. Under Option Strict On, moving a value between the two needs an explicit
        ''' conversion.
        ''' </summary>
        Private idFirmatarioField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Holds a reference to a ParametriSdC. Without IsNullable on the property, a Nothing value
        ''' leaves the whole ParametriSdC element out of the XML.
        ''' </summary>
        Private parametriSdCField As ParametriSdC
        
        ''' <summary>
        ''' Same reference behaviour as ParametriSdC: the nested object is written as its own child
        ''' element, with its own fields in their own Order sequence.
        ''' </summary>
        Private parametriCustomSdCField As ParametriCustomSdC
        
        ''' <summary>
        ''' Free-text string at Order 3. Nothing omits it, while an empty string writes an empty
        ''' element.
        ''' </summary>
        Private warningField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property IdFirmatario() As System.Nullable(Of Integer)
            Get
                Return Me.idFirmatarioField
            End Get
            Set
                Me.idFirmatarioField = value
                Me.RaisePropertyChanged("IdFirmatario")
            End Set
        End Property
        
        ''' <summary>
        ''' The getter hands back the same instance that is stored. A caller that edits the returned
        ''' object changes what this parent will serialize.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ParametriSdC() As ParametriSdC
            Get
                Return Me.parametriSdCField
            End Get
            Set
                ' Only replacing the whole object raises this parent's event. Changing a property
                ' inside the nested ParametriSdC raises that object's own PropertyChanged and does
                ' not reach subscribers here.
                Me.parametriSdCField = value
                Me.RaisePropertyChanged("ParametriSdC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ParametriCustomSdC() As ParametriCustomSdC
            Get
                Return Me.parametriCustomSdCField
            End Get
            Set
                ' Same rule as ParametriSdC: this parent notifies only when a different
                ' ParametriCustomSdC reference, or Nothing, is assigned.
                Me.parametriCustomSdCField = value
                Me.RaisePropertyChanged("ParametriCustomSdC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Warning() As String
            Get
                Return Me.warningField
            End Get
            Set
                Me.warningField = value
                Me.RaisePropertyChanged("Warning")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the event field before testing it, for the same reason given in
        ''' SetInvoiceTotalRequest.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Connection parameters made of two optional numbers followed by three strings for an address,
    ''' a user name and a password, serialized as five ordered elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ParametriSdC
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Id and IdCliente are nullable and use IsNullable, so the element is always present:
        ''' either with a value or marked nil.
        ''' </summary>
        Private idField As System.Nullable(Of Integer)
        
        Private idClienteField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The three string fields go out as plain text elements when set and are dropped from the
        ''' XML when Nothing. The class does not validate them.
        ''' </summary>
        Private urlSdCField As String
        
        Private usernameSdCField As String
        
        Private passwordSdCField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Id() As System.Nullable(Of Integer)
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("Id")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property IdCliente() As System.Nullable(Of Integer)
            Get
                Return Me.idClienteField
            End Get
            Set
                Me.idClienteField = value
                Me.RaisePropertyChanged("IdCliente")
            End Set
        End Property
        
        ''' <summary>
        ''' UrlSdC is stored as a String and is not parsed or checked here, so any text, including a
        ''' malformed address, passes through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property UrlSdC() As String
            Get
                Return Me.urlSdCField
            End Get
            Set
                Me.urlSdCField = value
                Me.RaisePropertyChanged("UrlSdC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property UsernameSdC() As String
            Get
                Return Me.usernameSdCField
            End Get
            Set
                Me.usernameSdCField = value
                Me.RaisePropertyChanged("UsernameSdC")
            End Set
        End Property
        
        ''' <summary>
        ''' PasswordSdC is last in the sequence, at Order 4. The setter raises PropertyChanged with
        ''' the property name only; the value itself is not passed in the event arguments.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property PasswordSdC() As String
            Get
                Return Me.passwordSdCField
            End Get
            Set
                Me.passwordSdCField = value
                Me.RaisePropertyChanged("PasswordSdC")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical notification helper; the local copy guards the test-then-call step.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Settings object made of two identifiers, a setup string, a company number and ten nullable
    ''' Long identifiers. Those ten run from Order 4 to Order 13, one per combination of the name
    ''' suffixes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ParametriCustomSdC
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Id and IdCliente repeat the pattern from ParametriSdC: nullable and written as nil when
        ''' empty.
        ''' </summary>
        Private idField As System.Nullable(Of Integer)
        
        Private idClienteField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' IdSetupSdC is a String and has no IsNullable, unlike the numeric identifiers around it.
        ''' Nothing therefore removes its element instead of sending a nil marker.
        ''' </summary>
        Private idSetupSdCField As String
        
        ''' <summary>
        ''' Nullable Integer, while the following identifiers are Nullable Long. Under Option Strict
        ''' On, a Long cannot be assigned here without an explicit conversion such as CInt.
        ''' </summary>
        Private idAziendaSdCField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The ten IdTipologia fields are all Nullable(Of Long). Each one that has no value
        ''' produces its own nil element, so a fully empty instance still writes ten nil elements
        ''' from Order 4 to 13.
        ''' </summary>
        Private idTipologiaSdCFattureFAPAField As System.Nullable(Of Long)
        
        Private idTipologiaSdCNotificheFAPAField As System.Nullable(Of Long)
        
        Private idTipologiaSdCFattureFPPAField As System.Nullable(Of Long)
        
        Private idTipologiaSdCNotificheFPPAField As System.Nullable(Of Long)
        
        Private idTipologiaSdCOrdiniPeppolField As System.Nullable(Of Long)
        
        Private idTipologiaSdCDDTPeppolField As System.Nullable(Of Long)
        
        Private idTipologiaSdCInvioComIvaField As System.Nullable(Of Long)
        
        Private idTipologiaSdCNotificheComIvaField As System.Nullable(Of Long)
        
        Private idTipologiaSdCAllegatiFeAField As System.Nullable(Of Long)
        
        Private idTipologiaSdCAllegatiFePField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Id() As System.Nullable(Of Integer)
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("Id")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property IdCliente() As System.Nullable(Of Integer)
            Get
                Return Me.idClienteField
            End Get
            Set
                Me.idClienteField = value
                Me.RaisePropertyChanged("IdCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property IdSetupSdC() As String
            Get
                Return Me.idSetupSdCField
            End Get
            Set
                Me.idSetupSdCField = value
                Me.RaisePropertyChanged("IdSetupSdC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property IdAziendaSdC() As System.Nullable(Of Integer)
            Get
                Return Me.idAziendaSdCField
            End Get
            Set
                Me.idAziendaSdCField = value
                Me.RaisePropertyChanged("IdAziendaSdC")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 begins the run of IdTipologia elements. Inserting a new property in the middle
        ''' means renumbering every later Order, or the element sequence will no longer match the
        ''' declaration.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property IdTipologiaSdCFattureFAPA() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCFattureFAPAField
            End Get
            Set
                Me.idTipologiaSdCFattureFAPAField = value
                Me.RaisePropertyChanged("IdTipologiaSdCFattureFAPA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property IdTipologiaSdCNotificheFAPA() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCNotificheFAPAField
            End Get
            Set
                Me.idTipologiaSdCNotificheFAPAField = value
                Me.RaisePropertyChanged("IdTipologiaSdCNotificheFAPA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property IdTipologiaSdCFattureFPPA() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCFattureFPPAField
            End Get
            Set
                Me.idTipologiaSdCFattureFPPAField = value
                Me.RaisePropertyChanged("IdTipologiaSdCFattureFPPA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property IdTipologiaSdCNotificheFPPA() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCNotificheFPPAField
            End Get
            Set
                Me.idTipologiaSdCNotificheFPPAField = value
                Me.RaisePropertyChanged("IdTipologiaSdCNotificheFPPA")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 8 and 9 hold the two Peppol identifiers. As with the rest, a Nothing value
        ''' becomes an explicit nil element rather than being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property IdTipologiaSdCOrdiniPeppol() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCOrdiniPeppolField
            End Get
            Set
                Me.idTipologiaSdCOrdiniPeppolField = value
                Me.RaisePropertyChanged("IdTipologiaSdCOrdiniPeppol")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property IdTipologiaSdCDDTPeppol() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCDDTPeppolField
            End Get
            Set
                Me.idTipologiaSdCDDTPeppolField = value
                Me.RaisePropertyChanged("IdTipologiaSdCDDTPeppol")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 10 and 11 hold the two ComIva identifiers, in the same nullable Long form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property IdTipologiaSdCInvioComIva() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCInvioComIvaField
            End Get
            Set
                Me.idTipologiaSdCInvioComIvaField = value
                Me.RaisePropertyChanged("IdTipologiaSdCInvioComIva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property IdTipologiaSdCNotificheComIva() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCNotificheComIvaField
            End Get
            Set
                Me.idTipologiaSdCNotificheComIvaField = value
                Me.RaisePropertyChanged("IdTipologiaSdCNotificheComIva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property IdTipologiaSdCAllegatiFeA() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCAllegatiFeAField
            End Get
            Set
                Me.idTipologiaSdCAllegatiFeAField = value
                Me.RaisePropertyChanged("IdTipologiaSdCAllegatiFeA")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13 is the highest number in this class, so an additional property would take 14 to
        ''' stay last.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property IdTipologiaSdCAllegatiFeP() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCAllegatiFePField
            End Get
            Set
                Me.idTipologiaSdCAllegatiFePField = value
                ' Raised even when the stored value is unchanged or Nothing, the same as every
                ' other setter here.
                Me.RaisePropertyChanged("IdTipologiaSdCAllegatiFeP")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Signer-related parameters: an optional number, four strings, a required flag and an optional
    ''' flag, serialized as seven ordered elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ParametriSoggettoFirmatario
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private idField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' String identifiers: Nothing omits the element, while an empty string keeps it present
        ''' but empty.
        ''' </summary>
        Private idFirmatarioField As String
        
        Private idSoggettoField As String
        
        ''' <summary>
        ''' Ruolo and Mansione are plain strings with no fixed set of values enforced in this class.
        ''' </summary>
        Private ruoloField As String
        
        Private mansioneField As String
        
        ''' <summary>
        ''' Plain Boolean, so IsSignatory is always sent, and False is sent when it was never set.
        ''' The receiver cannot tell an unset value from an explicit False.
        ''' </summary>
        Private isSignatoryField As Boolean
        
        ''' <summary>
        ''' Nullable(Of Boolean) gives three states: True, False, and no value, which IsNullable
        ''' sends as a nil element. For example, leaving it unset yields xsi:nil="true" instead of
        ''' False.
        ''' </summary>
        Private isSoggettoLavoroField As System.Nullable(Of Boolean)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Id() As System.Nullable(Of Integer)
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("Id")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IdFirmatario() As String
            Get
                Return Me.idFirmatarioField
            End Get
            Set
                Me.idFirmatarioField = value
                Me.RaisePropertyChanged("IdFirmatario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property IdSoggetto() As String
            Get
                Return Me.idSoggettoField
            End Get
            Set
                Me.idSoggettoField = value
                Me.RaisePropertyChanged("IdSoggetto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Ruolo() As String
            Get
                Return Me.ruoloField
            End Get
            Set
                Me.ruoloField = value
                Me.RaisePropertyChanged("Ruolo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property Mansione() As String
            Get
                Return Me.mansioneField
            End Get
            Set
                Me.mansioneField = value
                Me.RaisePropertyChanged("Mansione")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 places IsSignatory just before IsSoggettoLavoro at Order 6, which is the last
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property IsSignatory() As Boolean
            Get
                Return Me.isSignatoryField
            End Get
            Set
                Me.isSignatoryField = value
                Me.RaisePropertyChanged("IsSignatory")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property IsSoggettoLavoro() As System.Nullable(Of Boolean)
            Get
                Return Me.isSoggettoLavoroField
            End Get
            Set
                Me.isSoggettoLavoroField = value
                Me.RaisePropertyChanged("IsSoggettoLavoro")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same guarded notification helper, copied per class because these types share no common
        ''' base with the event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
