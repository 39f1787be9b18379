' Defines the data objects that are read from and written to XML messages: a report identifier, a
' report file with its raw bytes, a report list entry with state and type, and a company profile.
' The profile nests CompanyInfo, an array of Account entries, each account's FinancialData and
' that data's IncomeStatement. Each class keeps its values in private backing fields and exposes
' them through properties, and the XmlElement Order values fix the element sequence in the XML.
' Every setter raises PropertyChanged, so XmlSerializer filling an object with handlers attached
' fires one notification per element it reads. No type checks its values, so any range or format
' rules belong to the code that produces or consumes the XML.
Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ServiceModel

Namespace DorvoRoDocHubWS
    
    ''' <summary>
    ''' Serializable allows runtime serialization of the fields, and DebuggerStepThrough makes the
    ''' debugger step over these accessors. XmlType puts the type's child elements in the service
    ''' namespace, so elements in any other namespace are not bound and the properties keep their
    ''' defaults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class CreditRankReportId
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the identifier as a plain string, and nothing here checks that it parses as a
        ''' GUID, so an empty or malformed value passes through unchanged.
        ''' </summary>
        Private reportGuidField As String
        
        ''' <summary>
        ''' Once Order is used on any member of a type, XmlSerializer requires it on every
        ''' serialized member. A property added to any class here therefore needs its own Order
        ''' value, or building the serializer fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ReportGuid() As String
            Get
                Return Me.reportGuidField
            End Get
            Set
                Me.reportGuidField = value
                ' Raised after the assignment, and raised even when the new value equals the old
                ' one, because the setter compares nothing. Handlers that do costly work must
                ' tolerate repeated notifications.
                Me.RaisePropertyChanged("ReportGuid")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared in this class rather than inherited, so each class in the namespace carries its
        ''' own event and its own helper below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setting properties on an
            ' unbound instance only stores the value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one report as a file: when it was requested, its ReportType, an extension, a file
    ''' name and the raw content, written in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class CreditRankReportFile
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nullable keeps a missing or nil date as Nothing instead of collapsing it to
        ''' Date.MinValue, so callers can tell a date that was not supplied from a real one.
        ''' </summary>
        Private dateReportRequestField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' ReportType has neither Nullable nor IsNullable, so the element is expected on every
        ''' message. A fresh instance holds the field's default until the setter runs.
        ''' </summary>
        Private reportTypeField As ReportType
        
        Private extensionField As String
        
        Private fileNameField As String
        
        Private contentField() As Byte
        
        ''' <summary>
        ''' IsNullable:=true makes XmlSerializer write Nothing as an empty element marked xsi:nil
        ''' rather than leaving the element out, and it reads such an element back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property DateReportRequest() As System.Nullable(Of Date)
            Get
                Return Me.dateReportRequestField
            End Get
            Set
                Me.dateReportRequestField = value
                ' DateReportRequest also exists on CreditRankReports, but the two fields are
                ' separate and nothing here copies one into the other.
                Me.RaisePropertyChanged("DateReportRequest")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ReportType() As ReportType
            Get
                Return Me.reportTypeField
            End Get
            Set
                Me.reportTypeField = value
                Me.RaisePropertyChanged("ReportType")
            End Set
        End Property
        
        ''' <summary>
        ''' Extension and FileName are independent strings. Nothing joins them or checks that the
        ''' extension matches the name, so code building a path must decide whether FileName already
        ''' contains it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Extension() As String
            Get
                Return Me.extensionField
            End Get
            Set
                Me.extensionField = value
                Me.RaisePropertyChanged("Extension")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
                Me.RaisePropertyChanged("FileName")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary sends the bytes as base64 text. A three-byte array {1, 2, 3}
        ''' becomes the four characters AQID, so the XML is about a third larger than the file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=4)>  _
        Public Property Content() As Byte()
            Get
                ' Returns the stored array itself. Changing its elements alters this object's
                ' content without going through the setter, so no PropertyChanged is raised.
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
                Me.RaisePropertyChanged("Content")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender passed is Me, so one handler attached to several report files can tell
            ' which instance changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps a single nullable whole-number figure. Integer caps it at 2,147,483,647, and a larger
    ''' value in the XML makes the read fail instead of being clamped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class IncomeStatement
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private operatingRevenueOrTurnoverField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Nothing here means the element arrived as nil; zero is a real reported value, and the
        ''' two must not be merged when summing figures.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property OperatingRevenueOrTurnover() As System.Nullable(Of Integer)
            Get
                Return Me.operatingRevenueOrTurnoverField
            End Get
            Set
                Me.operatingRevenueOrTurnoverField = value
                Me.RaisePropertyChanged("OperatingRevenueOrTurnover")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Its only member is an IncomeStatement, so it is the link from an Account down to the revenue
    ''' figure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class FinancialData
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private incomeStatementField As IncomeStatement
        
        ''' <summary>
        ''' Without IsNullable, a Nothing IncomeStatement is simply left out of the XML. A missing
        ''' element leaves the property Nothing after reading, so code descending from Account to
        ''' the revenue figure must check each level.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IncomeStatement() As IncomeStatement
            Get
                Return Me.incomeStatementField
            End Get
            Set
                ' Replacing the IncomeStatement raises an event here, but edits inside the
                ' existing IncomeStatement raise only on that object. A listener that needs every
                ' change must subscribe to both.
                Me.incomeStatementField = value
                Me.RaisePropertyChanged("IncomeStatement")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one account entry: a closing date, an Official flag and its FinancialData.
    ''' CreditRankCompanyInfo holds these entries in its Accounts array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Account
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private closingDateField As System.Nullable(Of Date)
        
        Private officialField As System.Nullable(Of Boolean)
        
        Private financialDataField As FinancialData
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property ClosingDate() As System.Nullable(Of Date)
            Get
                Return Me.closingDateField
            End Get
            Set
                Me.closingDateField = value
                Me.RaisePropertyChanged("ClosingDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Official is a three-state value: True, False or Nothing. An If on it treats Nothing the
        ''' same as False, so test HasValue wherever an unknown value must be handled apart from
        ''' False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Official() As System.Nullable(Of Boolean)
            Get
                Return Me.officialField
            End Get
            Set
                Me.officialField = value
                Me.RaisePropertyChanged("Official")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property FinancialData() As FinancialData
            Get
                Return Me.financialDataField
            End Get
            Set
                Me.financialDataField = value
                Me.RaisePropertyChanged("FinancialData")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A flat record of a company's identifiers, address, contacts, legal form, sector and status.
    ''' All 22 members are strings except the nullable REA number and registration date, and they
    ''' are written in Order 0 to 21.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class CompanyInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because FiscalCode, VatNumber, PostalCode and the other codes are strings, leading zeros
        ''' survive. Converting one to a number would turn 00123 into 123.
        ''' </summary>
        Private fiscalCodeField As String
        
        Private vatNumberField As String
        
        Private cCIAField As String
        
        ''' <summary>
        ''' REA is the only numeric identifier in this class. A nil element reads back as Nothing,
        ''' while a non-numeric value makes the whole read fail.
        ''' </summary>
        Private rEAField As System.Nullable(Of Integer)
        
        Private nameField As String
        
        Private addressField As String
        
        Private cityField As String
        
        Private postalCodeField As String
        
        Private provinceCodeField As String
        
        ''' <summary>
        ''' RegisteredOfficeCountryIsoCode (Order 9) and CountryIsoCode (Order 17) are separate
        ''' elements, and nothing keeps them equal or requires both to be set.
        ''' </summary>
        Private registeredOfficeCountryIsoCodeField As String
        
        Private websiteField As String
        
        Private pecField As String
        
        Private phoneField As String
        
        Private legalFormCodeField As String
        
        Private legalFormDescriptionField As String
        
        Private atecoSectorCodeField As String
        
        Private atecoSectorDescriptionField As String
        
        Private countryIsoCodeField As String
        
        Private registrationDateField As System.Nullable(Of Date)
        
        Private statusDescriptionField As String
        
        Private statusCodeField As String
        
        Private companyDescriptionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property FiscalCode() As String
            Get
                Return Me.fiscalCodeField
            End Get
            Set
                Me.fiscalCodeField = value
                ' The literal must match the property name exactly. Renaming the property without
                ' updating it leaves bindings listening for a name that is never raised.
                Me.RaisePropertyChanged("FiscalCode")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property CCIA() As String
            Get
                Return Me.cCIAField
            End Get
            Set
                Me.cCIAField = value
                Me.RaisePropertyChanged("CCIA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property REA() As System.Nullable(Of Integer)
            Get
                Return Me.rEAField
            End Get
            Set
                Me.rEAField = value
                Me.RaisePropertyChanged("REA")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
                Me.RaisePropertyChanged("Address")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
                Me.RaisePropertyChanged("City")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
                Me.RaisePropertyChanged("PostalCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property ProvinceCode() As String
            Get
                Return Me.provinceCodeField
            End Get
            Set
                Me.provinceCodeField = value
                Me.RaisePropertyChanged("ProvinceCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property RegisteredOfficeCountryIsoCode() As String
            Get
                Return Me.registeredOfficeCountryIsoCodeField
            End Get
            Set
                Me.registeredOfficeCountryIsoCodeField = value
                Me.RaisePropertyChanged("RegisteredOfficeCountryIsoCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property Website() As String
            Get
                Return Me.websiteField
            End Get
            Set
                Me.websiteField = value
                Me.RaisePropertyChanged("Website")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property Pec() As String
            Get
                Return Me.pecField
            End Get
            Set
                Me.pecField = value
                Me.RaisePropertyChanged("Pec")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
                Me.RaisePropertyChanged("Phone")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property LegalFormCode() As String
            Get
                Return Me.legalFormCodeField
            End Get
            Set
                Me.legalFormCodeField = value
                Me.RaisePropertyChanged("LegalFormCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property LegalFormDescription() As String
            Get
                Return Me.legalFormDescriptionField
            End Get
            Set
                Me.legalFormDescriptionField = value
                Me.RaisePropertyChanged("LegalFormDescription")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property AtecoSectorCode() As String
            Get
                Return Me.atecoSectorCodeField
            End Get
            Set
                Me.atecoSectorCodeField = value
                Me.RaisePropertyChanged("AtecoSectorCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property AtecoSectorDescription() As String
            Get
                Return Me.atecoSectorDescriptionField
            End Get
            Set
                Me.atecoSectorDescriptionField = value
                Me.RaisePropertyChanged("AtecoSectorDescription")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property CountryIsoCode() As String
            Get
                Return Me.countryIsoCodeField
            End Get
            Set
                Me.countryIsoCodeField = value
                Me.RaisePropertyChanged("CountryIsoCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property RegistrationDate() As System.Nullable(Of Date)
            Get
                Return Me.registrationDateField
            End Get
            Set
                Me.registrationDateField = value
                Me.RaisePropertyChanged("RegistrationDate")
            End Set
        End Property
        
        ''' <summary>
        ''' StatusDescription and StatusCode, like the other code and description pairs in this
        ''' class, are stored independently. Nothing checks that a description belongs to its code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property StatusDescription() As String
            Get
                Return Me.statusDescriptionField
            End Get
            Set
                Me.statusDescriptionField = value
                Me.RaisePropertyChanged("StatusDescription")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property StatusCode() As String
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                Me.RaisePropertyChanged("StatusCode")
            End Set
        End Property
        
        ''' <summary>
        ''' CompanyDescription holds the last Order value. Inserting a property between existing
        ''' ones means renumbering the Order values after it, because those numbers set the sequence
        ''' of elements written out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property CompanyDescription() As String
            Get
                Return Me.companyDescriptionField
            End Get
            Set
                Me.companyDescriptionField = value
                Me.RaisePropertyChanged("CompanyDescription")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A company profile that combines a nullable Rating, the nested CompanyInfo, a HasBlackRecords
    ''' flag with its BlackRecordsCheckDate, a nullable CreditLimit, the employee count as text, and
    ''' the Account entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class CreditRankCompanyInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ratingField As System.Nullable(Of Integer)
        
        Private companyInfoField As CompanyInfo
        
        Private hasBlackRecordsField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' HasBlackRecords and BlackRecordsCheckDate are independent nullables. Nothing ensures a
        ''' date is present when the flag is set, so each must be checked on its own.
        ''' </summary>
        Private blackRecordsCheckDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' As an Integer, CreditLimit only accepts whole numbers. A value such as 1500.50 in the
        ''' XML fails to parse rather than being rounded.
        ''' </summary>
        Private creditLimitField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Kept as text, so whatever the XML carries is stored as sent. Parse it before any
        ''' arithmetic, and expect that the parse can fail.
        ''' </summary>
        Private numberOfEmployeesField As String
        
        Private accountsField() As Account
        
        ''' <summary>
        ''' Rating is a nullable whole number with no range set here, so any Integer the XML carries
        ''' is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Rating() As System.Nullable(Of Integer)
            Get
                Return Me.ratingField
            End Get
            Set
                Me.ratingField = value
                Me.RaisePropertyChanged("Rating")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property CompanyInfo() As CompanyInfo
            Get
                Return Me.companyInfoField
            End Get
            Set
                Me.companyInfoField = value
                ' Replacing CompanyInfo raises an event here. Changing a field of the existing
                ' CompanyInfo raises only on that object, so listeners to this class see nothing.
                Me.RaisePropertyChanged("CompanyInfo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property HasBlackRecords() As System.Nullable(Of Boolean)
            Get
                Return Me.hasBlackRecordsField
            End Get
            Set
                Me.hasBlackRecordsField = value
                Me.RaisePropertyChanged("HasBlackRecords")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property BlackRecordsCheckDate() As System.Nullable(Of Date)
            Get
                Return Me.blackRecordsCheckDateField
            End Get
            Set
                Me.blackRecordsCheckDateField = value
                Me.RaisePropertyChanged("BlackRecordsCheckDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property CreditLimit() As System.Nullable(Of Integer)
            Get
                Return Me.creditLimitField
            End Get
            Set
                Me.creditLimitField = value
                Me.RaisePropertyChanged("CreditLimit")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property NumberOfEmployees() As String
            Get
                Return Me.numberOfEmployeesField
            End Get
            Set
                Me.numberOfEmployeesField = value
                Me.RaisePropertyChanged("NumberOfEmployees")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray wraps the items in an Accounts element, with one child per entry named Account
        ''' after the item type. An empty wrapper reads back as an empty array, while an absent
        ''' wrapper leaves the property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=6)>  _
        Public Property Accounts() As Account()
            Get
                ' Returns the stored array, so replacing an entry in place skips the setter and
                ' raises no notification. Assign a new array to notify listeners.
                Return Me.accountsField
            End Get
            Set
                Me.accountsField = value
                Me.RaisePropertyChanged("Accounts")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes a single report entry by ReportId, request date, ReportState and ReportType.
    ''' Despite the plural name, each instance holds one entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class CreditRankReports
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ReportId is a string with no format rule here. Nothing in this code links it to
        ''' CreditRankReportId.ReportGuid, so any matching between the two is up to the caller.
        ''' </summary>
        Private reportIdField As String
        
        Private dateReportRequestField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' ReportState, like ReportType, has neither Nullable nor IsNullable. The element is
        ''' written for every entry, and an entry read without it keeps the field at its default.
        ''' </summary>
        Private reportStateField As ReportState
        
        Private reportTypeField As ReportType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ReportId() As String
            Get
                Return Me.reportIdField
            End Get
            Set
                Me.reportIdField = value
                Me.RaisePropertyChanged("ReportId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property DateReportRequest() As System.Nullable(Of Date)
            Get
                Return Me.dateReportRequestField
            End Get
            Set
                Me.dateReportRequestField = value
                Me.RaisePropertyChanged("DateReportRequest")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ReportState() As ReportState
            Get
                Return Me.reportStateField
            End Get
            Set
                Me.reportStateField = value
                Me.RaisePropertyChanged("ReportState")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ReportType() As ReportType
            Get
                Return Me.reportTypeField
            End Get
            Set
                Me.reportTypeField = value
                Me.RaisePropertyChanged("ReportType")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each notification names exactly one property. Setting four properties produces four
            ' separate events, with no batching and no empty-name event meaning that everything
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
