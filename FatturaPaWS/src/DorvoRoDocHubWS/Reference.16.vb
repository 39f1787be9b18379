' Defines the enumerations carried in a web service's XML messages. Each is marked for
' XmlSerializer, so the member name, not its number, is what goes on the wire, and renaming a
' member changes what is sent and accepted. Members without explicit values are numbered from 0 in
' declaration order, and 0 is also what an unset field of the type holds. The types marked with
' FlagsAttribute use powers of two, so values can be combined with Or and are written as
' space-separated names.
Namespace DorvoRoDocHubWS

    ''' <summary>
    ''' Importing comes first and is 0, so an unset field of this type reads as Importing, not Done.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ArchiveStatus

        Importing

        Done

        ''' <summary>
        ''' The brackets only escape the VB keyword; the serialized name is Error.
        ''' </summary>
        [Error]
    End Enum

    ''' <summary>
    ''' The three bits can be combined: Email Or Temporary is 5, serialized as "Email Temporary". No
    ''' member has the value 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.FlagsAttribute()>  _
    Public Enum BlackListType

        Email = 1

        Domain = 2

        Temporary = 4
    End Enum

    ''' <summary>
    ''' The numbers rise with declaration order: __ is 0, D is 1, CCC is 4, B is 5 and AAA is 10, so
    ''' numeric comparison follows the declared order. Inserting a member shifts every later value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum CompanyRating

        __

        D

        C

        CC

        CCC

        B

        BB

        BBB

        A

        AA

        AAA
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum CreditSharing

        None

        PartnersSubClients

        ''' <summary>
        ''' Bracketed because Shared is a VB keyword; it is written as Shared on the wire.
        ''' </summary>
        [Shared]
    End Enum

    ''' <summary>
    ''' Invoice is 1 and Outcome is 2 here, but 0 and 1 in FileType below. Casting DocType.Invoice
    ''' (1) to FileType therefore yields Outcome, so convert between the two by name, not by number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.FlagsAttribute()>  _
    Public Enum DocType

        Invoice = 1

        Outcome = 2

        Attachment = 4
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum FileType

        Invoice

        Outcome
    End Enum

    ''' <summary>
    ''' None is 0, so an unset field reads as None. The codes run up to IdSdiExists at 14.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ImportElectronicInvoiceCompleteErrorCode

        None

        GenericError

        FileIsNotInvoiceOrOutcome

        InvalidContent

        EnvelopeError

        InvalidFileName

        InvoiceExists

        InvalidCustomer

        NoService

        MissingSdiInfo

        InvalidState

        OtherProcessRunning

        NoInvoice

        InvalidFiles

        IdSdiExists
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ImportElectronicInvoiceCompleteOperation

        Validate

        Import
    End Enum

    ''' <summary>
    ''' Shares names with InvoiceFileStatus but not values: Importing is 3 here and 6 there, because
    ''' that enum adds three states before it. Match the two by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ImportStackStatus

        Validating

        ValidatedWarning

        ValidatedSuccess

        Importing

        ImportedDone

        ImportedError
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum InvoiceFileStatus

        Validating

        ValidatedWarning

        ValidatedInvalidFileError

        ValidatedGenericError

        ValidatedSuccessUser

        ValidatedSuccess

        Importing

        ImportedDone

        ImportedError
    End Enum

    ''' <summary>
    ''' Four single-bit modes: View Or DownloadPdfStandard is 5, sent as "View DownloadPdfStandard".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.FlagsAttribute()>  _
    Public Enum ModeFile

        View = 1

        Download = 2

        DownloadPdfStandard = 4

        DownloadPdfSimplified = 8
    End Enum

    ''' <summary>
    ''' A plain enum, not flags, so one value names one scope. All is 0 and is the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum RefreshLegalStorageStatus

        All

        AllRdV

        AllPdA

        InvoicesRdV

        InvoicesPdA

        OutcomesRdV

        OutcomesPdA

        AttachmentsRdV

        AttachmentsPdA
    End Enum

    ''' <summary>
    ''' Complete is 0, so an unset state reads as Complete rather than Pending.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ReportState

        Complete

        Pending

        Failure
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ReportType

        Advanced

        Standard
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum RequestLegalStorageHistoryState

        Running

        Completed

        [Error]
    End Enum

    ''' <summary>
    ''' Success is 0, so a result field that is never set reads as Success.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ResultCode

        Success

        Failure
    End Enum

    ''' <summary>
    ''' NONE is the eighteenth member with value 17. The default 0 is AT, so an unset field does not
    ''' read as NONE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum SdiTipoNotificaAR

        AT

        DT

        EC

        ED

        EF

        EL

        MC

        MT

        NE

        NS

        RC

        SE

        NA

        NE_ACCETTAZIONE

        NE_RIFIUTO

        EC_ACCETTAZIONE

        EC_RIFIUTO

        NONE

        MetadatiInvioFattura
    End Enum

    ''' <summary>
    ''' With one member, EInvoiceB2B (0) is the only named value; ServiceMailType below has the same
    ''' shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ServiceCategory

        EInvoiceB2B
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ServiceMailType

        CreditRank
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum ServiceMode

        Package

        Consumption
    End Enum

    ''' <summary>
    ''' ElectronicInvoiceActive Or ElectronicInvoicePassive is 3, serialized as both names separated
    ''' by a space.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.FlagsAttribute()>  _
    Public Enum ServiceType

        ElectronicInvoiceActive = 1

        ElectronicInvoicePassive = 2
    End Enum

End Namespace
