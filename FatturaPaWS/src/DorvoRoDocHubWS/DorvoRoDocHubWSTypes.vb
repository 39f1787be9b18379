' Declares XML-serializable data classes for the messages in this namespace: submission parameters
' and results, legal-storage lock parameters, service deactivation requests and lists of document
' IDs. Every class follows one pattern: a private backing field per value, a public property whose
' Set stores the value and then calls RaisePropertyChanged with the property's name, and a
' PropertyChanged event that listeners such as data-binding code can subscribe to. XmlSerializer
' reads the XmlElement and XmlArray attributes to fix element names, their Order, and whether
' Nothing is written as a nil element. Two pairs use inheritance, and in each pair the base class
' carries XmlInclude so the serializer accepts the derived type wherever the base type is
' declared. Option Strict Off allows implicit narrowing conversions and late binding anywhere in
' this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ResultInvio
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nullable so a result can report no identifier. Because the property sets IsNullable,
        ''' Nothing is written as an element marked xsi:nil instead of being left out: Nothing gives
        ''' &lt;IdentificativoSdI xsi:nil="true" /&gt;, while 123 gives
        ''' &lt;IdentificativoSdI&gt;123&lt;/IdentificativoSdI&gt;.
        ''' </summary>
        Private identificativoSdIField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' As a Nullable Date, the reception timestamp is serialized as an xs:dateTime value when
        ''' set and as a nil element when Nothing.
        ''' </summary>
        Private dataOraRicezioneField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Backs ErroreSpecified1, which is written as the element ErroreSpecified. XmlSerializer
        ''' treats a public Boolean named after another member plus "Specified" as that member's
        ''' presence flag. This property's own name does not end in Specified, so the value is
        ''' serialized as an ordinary element that is always emitted, False by default.
        ''' </summary>
        Private erroreSpecified1Field As Boolean
        
        ''' <summary>
        ''' Holds the error messages. Nothing leaves the Errori wrapper element out, and {"a","b"}
        ''' serializes as
        ''' &lt;Errori&gt;&lt;string&gt;a&lt;/string&gt;&lt;string&gt;b&lt;/string&gt;&lt;/Errori&gt;.
        ''' </summary>
        Private erroriField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property IdentificativoSdI() As System.Nullable(Of Long)
            Get
                Return Me.identificativoSdIField
            End Get
            Set
                ' The value is stored before notifying, so a handler that reads IdentificativoSdI
                ' inside PropertyChanged sees the new value. The event fires on every assignment,
                ' even when the value is unchanged.
                Me.identificativoSdIField = value
                Me.RaisePropertyChanged("IdentificativoSdI")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property DataOraRicezione() As System.Nullable(Of Date)
            Get
                Return Me.dataOraRicezioneField
            End Get
            Set
                Me.dataOraRicezioneField = value
                Me.RaisePropertyChanged("DataOraRicezione")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErroreSpecified", Order:=2)>  _
        Public Property ErroreSpecified1() As Boolean
            Get
                Return Me.erroreSpecified1Field
            End Get
            Set
                Me.erroreSpecified1Field = value
                ' The string passed is the property name ErroreSpecified1, not the XML element
                ' name, because listeners compare PropertyChangedEventArgs.PropertyName with
                ' property names. Renaming the property means changing this string as well.
                Me.RaisePropertyChanged("ErroreSpecified1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
        Public Property Errori() As String()
            Get
                Return Me.erroriField
            End Get
            Set
                ' Only the array reference is stored, so later changes to elements of the same
                ' array raise no PropertyChanged. Assign a new array to notify listeners.
                Me.erroriField = value
                Me.RaisePropertyChanged("Errori")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring this event makes VB create a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter of the class, and by subclasses because it is Protected, to tell
        ''' listeners which property changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first, so a handler removed on another thread
            ' between the check and the call cannot leave the call on Nothing.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate field is Nothing, and notifying has no effect. This
            ' covers properties set during deserialization or before anything has subscribed.
            If (Not (handler) Is Nothing) Then
                ' Passes Me as the sender and builds a new PropertyChangedEventArgs for each
                ' notification.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ParametriInvio
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The file name is sent as the first element. A Nothing string leaves the element out,
        ''' since it is not marked IsNullable.
        ''' </summary>
        Private nomeFileField As String
        
        ''' <summary>
        ''' A plain Boolean with no presence flag, so it is always serialized, as false unless set.
        ''' </summary>
        Private firmaTerzoIntermediarioField As Boolean
        
        ''' <summary>
        ''' A nested object serialized as the Info element with its own child elements. Nothing
        ''' leaves the element out.
        ''' </summary>
        Private infoField As InformazioniInvio
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NomeFile() As String
            Get
                Return Me.nomeFileField
            End Get
            Set
                Me.nomeFileField = value
                Me.RaisePropertyChanged("NomeFile")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FirmaTerzoIntermediario() As Boolean
            Get
                Return Me.firmaTerzoIntermediarioField
            End Get
            Set
                Me.firmaTerzoIntermediarioField = value
                Me.RaisePropertyChanged("FirmaTerzoIntermediario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Info() As InformazioniInvio
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
                ' Raises only when the Info reference is replaced. Edits to the properties of the
                ' current InformazioniInvio object do not pass through this setter.
                Me.RaisePropertyChanged("Info")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LegalStorageRequestPddType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both values here are Nullable with IsNullable set, so this type can send "no service
        ''' type" or "no document type" as nil elements. ObtainLegalStoragePdvLockParam and
        ''' ServiceAndDocumentType use non-nullable fields, so they always serialize a value.
        ''' </summary>
        Private serviceTypeField As System.Nullable(Of ServiceType)
        
        Private docTypeField As System.Nullable(Of DocType)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property ServiceType() As System.Nullable(Of ServiceType)
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
                Me.RaisePropertyChanged("ServiceType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property DocType() As System.Nullable(Of DocType)
            Get
                Return Me.docTypeField
            End Get
            Set
                Me.docTypeField = value
                Me.RaisePropertyChanged("DocType")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseLegalStoragePdvLockParam))>  _
    Partial Public Class ObtainLegalStoragePdvLockParam
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A non-nullable Integer, so an instance whose CustomerId was never set serializes it as
        ''' 0. ReleaseLegalStoragePdvLockParam inherits this field and its setter unchanged.
        ''' </summary>
        Private customerIdField As Integer
        
        ''' <summary>
        ''' DocType and ServiceType are value types (this file also wraps them in Nullable), so an
        ''' unset field holds its type's default and is still written.
        ''' </summary>
        Private docTypeField As DocType
        
        Private serviceTypeField As ServiceType
        
        ''' <summary>
        ''' Always serialized, and False unless set.
        ''' </summary>
        Private isForServiceDeactivationField As Boolean
        
        ''' <summary>
        ''' FileCount and PdVCount are plain Integers that the setters never range-check, so zero or
        ''' negative counts are stored and sent as given.
        ''' </summary>
        Private fileCountField As Integer
        
        Private pdVCountField As Integer
        
        ''' <summary>
        ''' The last element of the base class. For a ReleaseLegalStoragePdvLockParam it is followed
        ''' by LockId, because XmlSerializer writes base-class members before derived ones.
        ''' </summary>
        Private messageField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property DocType() As DocType
            Get
                Return Me.docTypeField
            End Get
            Set
                Me.docTypeField = value
                Me.RaisePropertyChanged("DocType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
                Me.RaisePropertyChanged("ServiceType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property IsForServiceDeactivation() As Boolean
            Get
                Return Me.isForServiceDeactivationField
            End Get
            Set
                Me.isForServiceDeactivationField = value
                Me.RaisePropertyChanged("IsForServiceDeactivation")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property FileCount() As Integer
            Get
                Return Me.fileCountField
            End Get
            Set
                Me.fileCountField = value
                Me.RaisePropertyChanged("FileCount")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property PdVCount() As Integer
            Get
                Return Me.pdVCountField
            End Get
            Set
                Me.pdVCountField = value
                Me.RaisePropertyChanged("PdVCount")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
                Me.RaisePropertyChanged("Message")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ReleaseLegalStoragePdvLockParam
        Inherits ObtainLegalStoragePdvLockParam
        
        ''' <summary>
        ''' LockId is the only addition to the inherited parameters. Its Order:=0 restarts the count
        ''' for this class, and the element comes after the inherited Message. Because the base
        ''' class declares XmlInclude for this type, an instance can be passed where
        ''' ObtainLegalStoragePdvLockParam is expected and is written with an xsi:type attribute
        ''' naming ReleaseLegalStoragePdvLockParam.
        ''' </summary>
        Private lockIdField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property LockId() As Long
            Get
                Return Me.lockIdField
            End Get
            Set
                Me.lockIdField = value
                ' Uses the Protected RaisePropertyChanged inherited from the base class. This
                ' class declares no event of its own, so subscribers to the base PropertyChanged
                ' event also receive LockId changes.
                Me.RaisePropertyChanged("LockId")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ServiceAndDocumentType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds one service-and-document pairing. Both fields are non-nullable, so each entry in a
        ''' ServiceDeactivationRequestParam array always carries both values.
        ''' </summary>
        Private docTypeField As DocType
        
        Private serviceTypeField As ServiceType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DocType() As DocType
            Get
                Return Me.docTypeField
            End Get
            Set
                Me.docTypeField = value
                Me.RaisePropertyChanged("DocType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
                Me.RaisePropertyChanged("ServiceType")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ServiceDeactivationRequestParam
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike CustomerId in ObtainLegalStoragePdvLockParam, this one is Nullable with
        ''' IsNullable, so a deactivation request can send a nil customer.
        ''' </summary>
        Private customerIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Serialized inside a ServiceAndDocumentTypes wrapper with one ServiceAndDocumentType
        ''' child per entry. A Nothing array leaves the wrapper out, while an empty array writes an
        ''' empty wrapper element.
        ''' </summary>
        Private serviceAndDocumentTypesField() As ServiceAndDocumentType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CustomerId() As System.Nullable(Of Integer)
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
                Me.RaisePropertyChanged("CustomerId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property ServiceAndDocumentTypes() As ServiceAndDocumentType()
            Get
                Return Me.serviceAndDocumentTypesField
            End Get
            Set
                ' Keeps the caller's array reference. Changing an entry's DocType raises that
                ' entry's own PropertyChanged, not this class's event.
                Me.serviceAndDocumentTypesField = value
                Me.RaisePropertyChanged("ServiceAndDocumentTypes")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LegalStorageRequestPdd))>  _
    Partial Public Class LegalStoragePdD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Invoice, outcome and attachment IDs are kept as three separate lists. Each is written as
        ''' its own wrapper element, in that order, before the user fields.
        ''' </summary>
        Private idsDocInvoiceField() As String
        
        Private idsDocOutcomeField() As String
        
        Private idsDocAttachmentField() As String
        
        ''' <summary>
        ''' None of the identity strings is marked IsNullable, so a Nothing value leaves its element
        ''' out. The setters accept any string without format checks.
        ''' </summary>
        Private userNameField As String
        
        Private userLastnameField As String
        
        ''' <summary>
        ''' Country code and code are separate fields and separate elements, written CountryTaxCode
        ''' then TaxCode. CountryVatNumber and VatNumber are split the same way.
        ''' </summary>
        Private countryTaxCodeField As String
        
        Private taxCodeField As String
        
        Private countryVatNumberField As String
        
        Private vatNumberField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property IdsDocInvoice() As String()
            Get
                Return Me.idsDocInvoiceField
            End Get
            Set
                Me.idsDocInvoiceField = value
                Me.RaisePropertyChanged("IdsDocInvoice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property IdsDocOutcome() As String()
            Get
                Return Me.idsDocOutcomeField
            End Get
            Set
                Me.idsDocOutcomeField = value
                Me.RaisePropertyChanged("IdsDocOutcome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
        Public Property IdsDocAttachment() As String()
            Get
                Return Me.idsDocAttachmentField
            End Get
            Set
                Me.idsDocAttachmentField = value
                Me.RaisePropertyChanged("IdsDocAttachment")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
                Me.RaisePropertyChanged("UserName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property UserLastname() As String
            Get
                Return Me.userLastnameField
            End Get
            Set
                Me.userLastnameField = value
                Me.RaisePropertyChanged("UserLastname")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property CountryTaxCode() As String
            Get
                Return Me.countryTaxCodeField
            End Get
            Set
                Me.countryTaxCodeField = value
                Me.RaisePropertyChanged("CountryTaxCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property TaxCode() As String
            Get
                Return Me.taxCodeField
            End Get
            Set
                Me.taxCodeField = value
                Me.RaisePropertyChanged("TaxCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property CountryVatNumber() As String
            Get
                Return Me.countryVatNumberField
            End Get
            Set
                Me.countryVatNumberField = value
                Me.RaisePropertyChanged("CountryVatNumber")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LegalStorageRequestPdd
        Inherits LegalStoragePdD
        
        ''' <summary>
        ''' Elements of LegalStorageRequestPdd follow all nine inherited LegalStoragePdD elements,
        ''' so Email comes after VatNumber even though its Order is 0. The XmlInclude on
        ''' LegalStoragePdD lets this type stand wherever the base is declared.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' The CC and BCC lists each serialize as a wrapper of string items, and Nothing leaves the
        ''' wrapper out.
        ''' </summary>
        Private emailCCField() As String
        
        Private emailBCCField() As String
        
        ''' <summary>
        ''' Nullable with IsNullable, so an unset year is sent as a nil element rather than as 0.
        ''' </summary>
        Private yearField As System.Nullable(Of Integer)
        
        Private serviceTypeField As System.Nullable(Of ServiceType)
        
        ''' <summary>
        ''' The request's document type is written under the element name DocumentType, while
        ''' LegalStorageRequestPddType uses DocType for the same kind of value. Both values here are
        ''' nil when Nothing.
        ''' </summary>
        Private documentTypeField As System.Nullable(Of DocType)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("Email")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property EmailCC() As String()
            Get
                Return Me.emailCCField
            End Get
            Set
                Me.emailCCField = value
                Me.RaisePropertyChanged("EmailCC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
        Public Property EmailBCC() As String()
            Get
                Return Me.emailBCCField
            End Get
            Set
                Me.emailBCCField = value
                Me.RaisePropertyChanged("EmailBCC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Year() As System.Nullable(Of Integer)
            Get
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
                Me.RaisePropertyChanged("Year")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property ServiceType() As System.Nullable(Of ServiceType)
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
                Me.RaisePropertyChanged("ServiceType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property DocumentType() As System.Nullable(Of DocType)
            Get
                Return Me.documentTypeField
            End Get
            Set
                Me.documentTypeField = value
                Me.RaisePropertyChanged("DocumentType")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LegalStorageRdV
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All IDs go in a single IdsRdV wrapper element. An empty array writes an empty wrapper,
        ''' and Nothing writes none.
        ''' </summary>
        Private idsRdVField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property IdsRdV() As String()
            Get
                Return Me.idsRdVField
            End Get
            Set
                ' Stores the array reference itself, so the event fires only when a different
                ' array is assigned, not when its contents change.
                Me.idsRdVField = value
                Me.RaisePropertyChanged("IdsRdV")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
