' Defines the request, filter and value types that DorvoRoDocHubWS exchanges as XML, each
' serialized by XmlSerializer under one shared XML namespace with its elements in a fixed order.
' Every class keeps its data in private fields behind public properties whose setters store the
' new value and then raise PropertyChanged through the class's own RaisePropertyChanged, so bound
' views or other listeners learn of each change. No class calls another; the only link between
' types is ElectronicInvoiceStateCountersFilter extending ElectronicInvoiceCountersFilter and
' reusing its event and raiser. Properties can be set in any order, and nothing is validated
' before serialization.
Namespace DorvoRoDocHubWS

    ''' <summary>
    ''' Carries a list of email addresses and an enum-typed mail kind; the XmlType attribute puts
    ''' the type in the same XML namespace as every other type here, and DebuggerStepThrough makes
    ''' the debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SendEmailInformationRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing until assigned, and an unassigned array is left out of the XML entirely
        ''' rather than sent as an empty list.
        ''' </summary>
        Private emailAddressesField() As String

        Private serviceMailTypeField As ServiceMailType

        ''' <summary>
        ''' XmlArray writes a wrapper element holding one child per item, named string by default;
        ''' for example an array of two items yields one EmailAddresses element with two string
        ''' children, then the ServiceMailType element, because of the Order values.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property EmailAddresses() As String()
            Get
                Return Me.emailAddressesField
            End Get
            Set
                ' The field is written before the event is raised so a handler that reads
                ' EmailAddresses already sees the new array; the array itself is stored as given,
                ' so later changes to its items raise no event.
                Me.emailAddressesField = value
                Me.RaisePropertyChanged("EmailAddresses")
            End Set
        End Property

        ''' <summary>
        ''' Once any member carries an Order, XmlSerializer requires Order on every serialized
        ''' member of the type, so a new property added here needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ServiceMailType() As ServiceMailType
            Get
                Return Me.serviceMailTypeField
            End Get
            Set
                ' The event fires on every assignment, even when the new value equals the old one,
                ' since no comparison is made.
                Me.serviceMailTypeField = value
                Me.RaisePropertyChanged("ServiceMailType")
            End Set
        End Property

        ''' <summary>
        ''' Handlers attached here are invoked only from RaisePropertyChanged, which the setters
        ''' call with the property name as a literal string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so derived types can raise the event for their own properties without
        ''' declaring a second event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the backing delegate to a local first means a handler removed on another
            ' thread between the check and the call cannot cause a null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the call is skipped, so setting
            ' properties is cheap when nothing listens.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Pairs a VAT number with a report identifier, both kept as plain strings, with no format
    ''' check on either.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetCreditRankReportDownloadRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Nothing string is omitted from the XML, while an empty string is written as an empty
        ''' element, so the receiver can tell the two apart.
        ''' </summary>
        Private vatNumberField As String

        Private reportGuidField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property VatNumber() As String
            Get
                Return Me.vatNumberField
            End Get
            Set
                Me.vatNumberField = value
                Me.RaisePropertyChanged("VatNumber")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ReportGuid() As String
            Get
                Return Me.reportGuidField
            End Get
            Set
                Me.reportGuidField = value
                Me.RaisePropertyChanged("ReportGuid")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Records whether terms were accepted, the terms text and the enum-typed service they apply
    ''' to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SaveTosForServiceRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Boolean has no unset state: if never assigned it is serialized as false, so a request
        ''' built without setting this field reports the terms as not accepted.
        ''' </summary>
        Private isTOSAcceptedField As Boolean

        ''' <summary>
        ''' Holds the terms text as given; any markup in it is escaped by XmlSerializer rather than
        ''' embedded as child elements.
        ''' </summary>
        Private tOSContentField As String

        Private serviceField As TosService

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IsTOSAccepted() As Boolean
            Get
                Return Me.isTOSAcceptedField
            End Get
            Set
                Me.isTOSAcceptedField = value
                Me.RaisePropertyChanged("IsTOSAccepted")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property TOSContent() As String
            Get
                Return Me.tOSContentField
            End Get
            Set
                Me.tOSContentField = value
                Me.RaisePropertyChanged("TOSContent")
            End Set
        End Property

        ''' <summary>
        ''' Order 2 places Service after the flag and the text in the XML sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Service() As TosService
            Get
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
                Me.RaisePropertyChanged("Service")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Sends a batch of Long identifiers together with one string state value that applies to the
    ''' whole batch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceStatesDateProcessingParams
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Serialized as a wrapper element with one long child per item; an empty array still
        ''' produces the wrapper element, while Nothing produces no element.
        ''' </summary>
        Private idSdiListField() As Long

        Private newStateDataProcessingField As String

        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property IdSdiList() As Long()
            Get
                Return Me.idSdiListField
            End Get
            Set
                Me.idSdiListField = value
                Me.RaisePropertyChanged("IdSdiList")
            End Set
        End Property

        ''' <summary>
        ''' The state is free text here; no check ties it to the values returned in
        ''' ElectronicInvoiceStateDataProcessing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NewStateDataProcessing() As String
            Get
                Return Me.newStateDataProcessingField
            End Get
            Set
                Me.newStateDataProcessingField = value
                Me.RaisePropertyChanged("NewStateDataProcessing")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' A value and description pair; the Value property's setter assigns its field from the
    ''' implicit value parameter, which Visual Basic resolves separately from the property name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceStateDataProcessing
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private valueField As String

        Private descriptionField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Targets a single record by IdSdi and gives it a new state string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceUpdateParams
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to 0 when never set, and 0 is still written to the XML because a Long element
        ''' cannot be omitted.
        ''' </summary>
        Private idSdiField As Long

        Private newStateField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdSdi() As Long
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NewState() As String
            Get
                Return Me.newStateField
            End Get
            Set
                Me.newStateField = value
                Me.RaisePropertyChanged("NewState")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Three independent inclusion switches; all default to false and all three are always written,
    ''' so the receiver always gets an explicit value for each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceCounterAnomaliesFilter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private includeOfficeCodesWithoutCustomersField As Boolean

        Private includeOfficeCodesWithCustomersField As Boolean

        Private includeOfficeCodesWithNoSignalFlagField As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IncludeOfficeCodesWithoutCustomers() As Boolean
            Get
                Return Me.includeOfficeCodesWithoutCustomersField
            End Get
            Set
                Me.includeOfficeCodesWithoutCustomersField = value
                Me.RaisePropertyChanged("IncludeOfficeCodesWithoutCustomers")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IncludeOfficeCodesWithCustomers() As Boolean
            Get
                Return Me.includeOfficeCodesWithCustomersField
            End Get
            Set
                Me.includeOfficeCodesWithCustomersField = value
                Me.RaisePropertyChanged("IncludeOfficeCodesWithCustomers")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property IncludeOfficeCodesWithNoSignalFlag() As Boolean
            Get
                Return Me.includeOfficeCodesWithNoSignalFlagField
            End Get
            Set
                Me.includeOfficeCodesWithNoSignalFlagField = value
                Me.RaisePropertyChanged("IncludeOfficeCodesWithNoSignalFlag")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' XmlInclude lets a serializer built for this base type recognize an
    ''' ElectronicInvoiceStateCountersFilter instance and write it with an xsi:type marker, so a
    ''' derived filter can be sent where the base type is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ElectronicInvoiceStateCountersFilter)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceCountersFilter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nullable fields start as Nothing, which the IsNullable elements below turn into explicit
        ''' nil markers rather than missing elements.
        ''' </summary>
        Private yearStartField As System.Nullable(Of Short)

        Private monthStartField As System.Nullable(Of Byte)

        Private yearEndField As System.Nullable(Of Short)

        Private monthEndField As System.Nullable(Of Byte)

        Private proformaInvoiceField As System.Nullable(Of Boolean)

        ''' <summary>
        ''' IsNullable:=true makes a Nothing value serialize as an element with xsi:nil set to true,
        ''' so the element is always present whether or not a year is given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property YearStart() As System.Nullable(Of Short)
            Get
                Return Me.yearStartField
            End Get
            Set
                Me.yearStartField = value
                Me.RaisePropertyChanged("YearStart")
            End Set
        End Property

        ''' <summary>
        ''' A Byte allows 0 to 255 and nothing here restricts it to calendar months, so 0 or 13
        ''' would be stored and sent unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property MonthStart() As System.Nullable(Of Byte)
            Get
                Return Me.monthStartField
            End Get
            Set
                Me.monthStartField = value
                Me.RaisePropertyChanged("MonthStart")
            End Set
        End Property

        ''' <summary>
        ''' Start and end are set independently; nothing checks that the end falls after the start.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property YearEnd() As System.Nullable(Of Short)
            Get
                Return Me.yearEndField
            End Get
            Set
                Me.yearEndField = value
                Me.RaisePropertyChanged("YearEnd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property MonthEnd() As System.Nullable(Of Byte)
            Get
                Return Me.monthEndField
            End Get
            Set
                Me.monthEndField = value
                Me.RaisePropertyChanged("MonthEnd")
            End Set
        End Property

        ''' <summary>
        ''' Nothing, true and false are three distinct wire values, so leaving this unset is
        ''' different from setting it to false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property ProformaInvoice() As System.Nullable(Of Boolean)
            Get
                Return Me.proformaInvoiceField
            End Get
            Set
                Me.proformaInvoiceField = value
                Me.RaisePropertyChanged("ProformaInvoice")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Adds partial-match text fields and a child-customer switch to the inherited period filter,
    ''' with no event of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceStateCountersFilter
        Inherits ElectronicInvoiceCountersFilter

        ''' <summary>
        ''' Holds plain text for a partial match; Nothing omits the element.
        ''' </summary>
        Private partialVatField As String

        Private partialCFField As String

        Private partialCustomerCodeField As String

        Private getChildCustomersField As System.Nullable(Of Boolean)

        ''' <summary>
        ''' Order restarts at 0 because ordering applies per type; XmlSerializer writes the
        ''' inherited elements first, then these four.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PartialVat() As String
            Get
                Return Me.partialVatField
            End Get
            Set
                Me.partialVatField = value
                ' Calls the inherited protected raiser, so listeners on the base PropertyChanged
                ' event also receive changes to these derived properties.
                Me.RaisePropertyChanged("PartialVat")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property PartialCF() As String
            Get
                Return Me.partialCFField
            End Get
            Set
                Me.partialCFField = value
                Me.RaisePropertyChanged("PartialCF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property PartialCustomerCode() As String
            Get
                Return Me.partialCustomerCodeField
            End Get
            Set
                Me.partialCustomerCodeField = value
                Me.RaisePropertyChanged("PartialCustomerCode")
            End Set
        End Property

        ''' <summary>
        ''' Like the base nullable fields, Nothing is written as a nil element rather than left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property GetChildCustomers() As System.Nullable(Of Boolean)
            Get
                Return Me.getChildCustomersField
            End Get
            Set
                Me.getChildCustomersField = value
                Me.RaisePropertyChanged("GetChildCustomers")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same value and description shape as ElectronicInvoiceStateDataProcessing, but a separate XML
    ''' type, so instances of one cannot be used in place of the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceState
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to Nothing, which leaves the Value element out of the XML.
        ''' </summary>
        Private valueField As String

        Private descriptionField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
