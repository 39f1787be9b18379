Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetServiceDeactivationStatusResponseItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' XmlSerializer reads and writes only the public properties, so these private fields carry
        ''' no XML attributes. Only the setters raise change notification: assigning a field
        ''' directly inside the class updates the value silently.
        ''' </summary>
        Private customerIdField As Integer
        
        ''' <summary>
        ''' The service type is held here as the ServiceType type, while RequestLegalStorageHistory
        ''' keeps a property of the same name as a plain String. Code that copies one into the other
        ''' must convert it explicitly and cannot simply assign across the two classes.
        ''' </summary>
        Private serviceTypeField As ServiceType
        
        Private docTypeField As DocType
        
        ''' <summary>
        ''' XmlSerializer writes a Date as an xs:dateTime string, and the value's Kind decides
        ''' whether an offset or a Z suffix is written. The same moment can therefore appear in
        ''' different text forms, and it can come back with a different Kind than the one that was
        ''' set.
        ''' </summary>
        Private scheduledStartDateField As Date
        
        ''' <summary>
        ''' StorageState is held five times in this class: once overall and once each for PDV, RDV,
        ''' PDA and PDD. Each is a separate field with its own setter and its own notification name,
        ''' and no setter reads or updates any of the others.
        ''' </summary>
        Private stateField As StorageState
        
        ''' <summary>
        ''' IsRunning and IsError are separate Booleans. Their setters do not coordinate, so every
        ''' one of the four combinations can be stored and serialized.
        ''' </summary>
        Private isRunningField As Boolean
        
        Private isErrorField As Boolean
        
        Private totalDocumentsField As Long
        
        ''' <summary>
        ''' A String element with no IsNullable setting is left out of the output when the field is
        ''' Nothing. When the element is missing on read, the field stays Nothing, so a missing
        ''' message and an unset one look the same.
        ''' </summary>
        Private lastErrorMessageField As String
        
        ''' <summary>
        ''' The per-category groups follow the overall group in Order: PDV takes 9 to 11, RDV 12 to
        ''' 14, PDA 15 to 18 and PDD 19 to 23. Adding a property between Order 18 and 19 means
        ''' moving 19 to 23 up to 20 to 24, which changes the element sequence on the wire.
        ''' </summary>
        Private pDVStateField As StorageState
        
        Private pDVTotalDocumentsField As Long
        
        Private pDVLastErrorMessageField As String
        
        Private rDVStateField As StorageState
        
        Private rDVTotalDocumentsField As Long
        
        Private rDVLastErrorMessageField As String
        
        ''' <summary>
        ''' PDA has a state, a count, an error message and one MailTo string. PDD, further down, has
        ''' no document count but adds CC and BCC lists. The groups are not symmetric, so code that
        ''' loops over them must handle each one separately.
        ''' </summary>
        Private pDAStateField As StorageState
        
        Private pDATotalDocumentsField As Long
        
        Private pDALastErrorMessageField As String
        
        ''' <summary>
        ''' PDAMailTo is a single String with no list form. Only the PDD group carries separate CC
        ''' and BCC arrays.
        ''' </summary>
        Private pDAMailToField As String
        
        Private pDDStateField As StorageState
        
        Private pDDLastErrorMessageField As String
        
        Private pDDMailToField As String
        
        ''' <summary>
        ''' Each array is written by XmlArray as a wrapper element named after the property, with
        ''' one child element per entry; for a String array that child is named "string" by default.
        ''' A Nothing array writes no wrapper at all.
        ''' </summary>
        Private pDDEmailCCField() As String
        
        Private pDDEmailBCCField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property CustomerId() As Integer
            Get
                ' Getters only return the field. Reading a property never raises PropertyChanged
                ' and never builds a default value, so an unset String property comes back as
                ' Nothing.
                Return Me.customerIdField
            End Get
            Set
                ' The field is assigned before the event is raised. A handler that reads the
                ' property while handling the event therefore already sees the new value; swapping
                ' these two lines would make handlers see the old one.
                Me.customerIdField = value
                ' Every setter raises PropertyChanged even when the new value equals the old one,
                ' so listeners must tolerate repeats. Deserializing one instance fires one event
                ' per element read. The name passed must match the property name exactly, because
                ' bindings look it up by name. Renaming a property without changing this string
                ' leaves listeners watching a name that never fires.
                Me.RaisePropertyChanged("CustomerId")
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ScheduledStartDate() As Date
            Get
                ' Date is a value type. If the element is absent on read, this keeps
                ' Date.MinValue, and it is always written, even when never set.
                Return Me.scheduledStartDateField
            End Get
            Set
                Me.scheduledStartDateField = value
                Me.RaisePropertyChanged("ScheduledStartDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property State() As StorageState
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
                ' The name "State" is only raised for the overall state. A listener that filters
                ' on "State" is not told when PDVState, RDVState, PDAState or PDDState change,
                ' since each raises its own name.
                Me.RaisePropertyChanged("State")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property IsRunning() As Boolean
            Get
                Return Me.isRunningField
            End Get
            Set
                Me.isRunningField = value
                Me.RaisePropertyChanged("IsRunning")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
                Me.RaisePropertyChanged("IsError")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property TotalDocuments() As Long
            Get
                ' A Long defaults to 0, so an absent counter and a real count of zero read the
                ' same. The same holds for every non-nullable counter and Boolean in these
                ' classes.
                Return Me.totalDocumentsField
            End Get
            Set
                Me.totalDocumentsField = value
                Me.RaisePropertyChanged("TotalDocuments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property LastErrorMessage() As String
            Get
                Return Me.lastErrorMessageField
            End Get
            Set
                ' LastErrorMessage and the four per-category messages are stored separately.
                ' Setting one does not clear or copy any of the others, so a caller that resets
                ' errors must assign each one it means to reset.
                Me.lastErrorMessageField = value
                Me.RaisePropertyChanged("LastErrorMessage")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property PDVState() As StorageState
            Get
                Return Me.pDVStateField
            End Get
            Set
                Me.pDVStateField = value
                Me.RaisePropertyChanged("PDVState")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property PDVTotalDocuments() As Long
            Get
                Return Me.pDVTotalDocumentsField
            End Get
            Set
                Me.pDVTotalDocumentsField = value
                Me.RaisePropertyChanged("PDVTotalDocuments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property PDVLastErrorMessage() As String
            Get
                Return Me.pDVLastErrorMessageField
            End Get
            Set
                Me.pDVLastErrorMessageField = value
                Me.RaisePropertyChanged("PDVLastErrorMessage")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property RDVState() As StorageState
            Get
                Return Me.rDVStateField
            End Get
            Set
                Me.rDVStateField = value
                Me.RaisePropertyChanged("RDVState")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property RDVTotalDocuments() As Long
            Get
                Return Me.rDVTotalDocumentsField
            End Get
            Set
                Me.rDVTotalDocumentsField = value
                Me.RaisePropertyChanged("RDVTotalDocuments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property RDVLastErrorMessage() As String
            Get
                Return Me.rDVLastErrorMessageField
            End Get
            Set
                Me.rDVLastErrorMessageField = value
                Me.RaisePropertyChanged("RDVLastErrorMessage")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property PDAState() As StorageState
            Get
                Return Me.pDAStateField
            End Get
            Set
                Me.pDAStateField = value
                Me.RaisePropertyChanged("PDAState")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property PDATotalDocuments() As Long
            Get
                Return Me.pDATotalDocumentsField
            End Get
            Set
                Me.pDATotalDocumentsField = value
                Me.RaisePropertyChanged("PDATotalDocuments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property PDALastErrorMessage() As String
            Get
                Return Me.pDALastErrorMessageField
            End Get
            Set
                Me.pDALastErrorMessageField = value
                Me.RaisePropertyChanged("PDALastErrorMessage")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property PDAMailTo() As String
            Get
                Return Me.pDAMailToField
            End Get
            Set
                Me.pDAMailToField = value
                Me.RaisePropertyChanged("PDAMailTo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property PDDState() As StorageState
            Get
                Return Me.pDDStateField
            End Get
            Set
                Me.pDDStateField = value
                Me.RaisePropertyChanged("PDDState")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property PDDLastErrorMessage() As String
            Get
                Return Me.pDDLastErrorMessageField
            End Get
            Set
                Me.pDDLastErrorMessageField = value
                Me.RaisePropertyChanged("PDDLastErrorMessage")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property PDDMailTo() As String
            Get
                Return Me.pDDMailToField
            End Get
            Set
                Me.pDDMailToField = value
                Me.RaisePropertyChanged("PDDMailTo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=22)>  _
        Public Property PDDEmailCC() As String()
            Get
                ' The getter hands out the stored array itself. Changing its elements in place
                ' raises no PropertyChanged; only assigning a new array through the setter does.
                Return Me.pDDEmailCCField
            End Get
            Set
                ' During deserialization XmlSerializer builds the whole array and then assigns it
                ' through this setter. The event therefore fires once for the list, not once per
                ' address. Assigning Nothing here leaves the element out on the next write.
                Me.pDDEmailCCField = value
                Me.RaisePropertyChanged("PDDEmailCC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=23)>  _
        Public Property PDDEmailBCC() As String()
            Get
                Return Me.pDDEmailBCCField
            End Get
            Set
                Me.pDDEmailBCCField = value
                Me.RaisePropertyChanged("PDDEmailBCC")
            End Set
        End Property
        
        ''' <summary>
        ''' The event's backing field holds the subscriber list. Subscribers are kept only through
        ''' this delegate and are released when they remove their handler.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that code in this class or a derived class can raise the event for a
        ''' property set by other means.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event's backing delegate is copied to a local before the test, so a handler
            ' removed on another thread between the check and the call cannot leave a Nothing
            ' delegate to invoke. With no subscribers the call does nothing. Handlers run
            ' synchronously on whichever thread ran the setter, including the thread doing XML
            ' deserialization.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Is binds more tightly than Not in Visual Basic, so this condition reads as Not
            ' (propertyChanged Is Nothing) and is true only when at least one handler is attached.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invoking the multicast delegate calls the handlers in the order they subscribed.
                ' If a handler throws, the remaining handlers are skipped and the exception comes
                ' out of the property setter. The field was already assigned by then, so the new
                ' value stays stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LegalStorageCounters
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' In this class DocType is Order 0 and ServiceType is Order 1, the reverse of
        ''' GetServiceDeactivationStatusResponseItem, where ServiceType comes first. Each class
        ''' writes its elements in its own Order sequence.
        ''' </summary>
        Private docTypeField As DocType
        
        Private serviceTypeField As ServiceType
        
        ''' <summary>
        ''' The counters are independent Long values. The setters neither compute nor check any
        ''' relation between TotalDocuments and the per-category totals, so callers must not rely on
        ''' one.
        ''' </summary>
        Private totalDocumentsField As Long
        
        ''' <summary>
        ''' All four counters are Longs that are always written. For example, a reply carrying only
        ''' TotalDocuments = 12 deserializes with TotalPDV, TotalRDV and TotalPDA at 0, the same as
        ''' a reply stating zero for each.
        ''' </summary>
        Private totalPDVField As Long
        
        Private totalRDVField As Long
        
        Private totalPDAField As Long
        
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property TotalDocuments() As Long
            Get
                Return Me.totalDocumentsField
            End Get
            Set
                Me.totalDocumentsField = value
                Me.RaisePropertyChanged("TotalDocuments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property TotalPDV() As Long
            Get
                Return Me.totalPDVField
            End Get
            Set
                Me.totalPDVField = value
                Me.RaisePropertyChanged("TotalPDV")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property TotalRDV() As Long
            Get
                Return Me.totalRDVField
            End Get
            Set
                Me.totalRDVField = value
                Me.RaisePropertyChanged("TotalRDV")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property TotalPDA() As Long
            Get
                Return Me.totalPDAField
            End Get
            Set
                Me.totalPDAField = value
                Me.RaisePropertyChanged("TotalPDA")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads. Renaming the event also renames that hidden field, so the
        ''' Dim line below must change with it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-test pattern as above: the local copy keeps the delegate stable between
        ''' the Nothing check and the call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class RequestLegalStorageHistory
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With IsNullable set on a Nullable(Of Long), Nothing is written as an empty element
        ''' marked xsi:nil rather than left out, so the element is always present. On read, both a
        ''' nil element and a missing one give Nothing, and any other value gives HasValue = True.
        ''' </summary>
        Private iD_RequestLegalStorageHistoryField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' IdCustomerService follows the same nil rule as the identifier above it. Callers must
        ''' test HasValue before reading Value, because reading Value while it is Nothing throws
        ''' InvalidOperationException.
        ''' </summary>
        Private idCustomerServiceField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' ID_ConservationSystem is a String with no IsNullable, so unlike the two identifiers
        ''' before it, Nothing is left out of the output instead of being written as nil.
        ''' </summary>
        Private iD_ConservationSystemField As String
        
        ''' <summary>
        ''' Here ServiceType is free text, not the ServiceType type used by the other classes.
        ''' Nothing in this class checks the string against that type's values.
        ''' </summary>
        Private serviceTypeField As String
        
        ''' <summary>
        ''' InsertDate and UpdateDate can be Nothing, unlike ScheduledStartDate in the first class,
        ''' which can only fall back to Date.MinValue. The setters do not check that UpdateDate is
        ''' not earlier than InsertDate.
        ''' </summary>
        Private insertDateField As System.Nullable(Of Date)
        
        Private updateDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' OpState, OpCompleted and OpErrors are set independently. No setter keeps them
        ''' consistent, so a record can, for example, have OpCompleted True and OpErrors non-empty
        ''' at the same time.
        ''' </summary>
        Private opStateField As RequestLegalStorageHistoryState
        
        ''' <summary>
        ''' OpCompleted is a plain Boolean that is always written and reads False when missing.
        ''' Deleted, below, is nullable and can also be Nothing.
        ''' </summary>
        Private opCompletedField As Boolean
        
        Private opErrorsField As String
        
        ''' <summary>
        ''' Deleted has three states. In Visual Basic an If on a Nothing value is treated as False,
        ''' and Not Nothing is still Nothing. So with Deleted = Nothing, both "If r.Deleted" and "If
        ''' Not r.Deleted" skip their bodies; callers that need the third case must test HasValue.
        ''' </summary>
        Private deletedField As System.Nullable(Of Boolean)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property ID_RequestLegalStorageHistory() As System.Nullable(Of Long)
            Get
                Return Me.iD_RequestLegalStorageHistoryField
            End Get
            Set
                Me.iD_RequestLegalStorageHistoryField = value
                Me.RaisePropertyChanged("ID_RequestLegalStorageHistory")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property IdCustomerService() As System.Nullable(Of Long)
            Get
                Return Me.idCustomerServiceField
            End Get
            Set
                Me.idCustomerServiceField = value
                Me.RaisePropertyChanged("IdCustomerService")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ID_ConservationSystem() As String
            Get
                Return Me.iD_ConservationSystemField
            End Get
            Set
                Me.iD_ConservationSystemField = value
                Me.RaisePropertyChanged("ID_ConservationSystem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ServiceType() As String
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
                Me.RaisePropertyChanged("ServiceType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property InsertDate() As System.Nullable(Of Date)
            Get
                Return Me.insertDateField
            End Get
            Set
                Me.insertDateField = value
                Me.RaisePropertyChanged("InsertDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property UpdateDate() As System.Nullable(Of Date)
            Get
                Return Me.updateDateField
            End Get
            Set
                Me.updateDateField = value
                Me.RaisePropertyChanged("UpdateDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property OpState() As RequestLegalStorageHistoryState
            Get
                Return Me.opStateField
            End Get
            Set
                Me.opStateField = value
                Me.RaisePropertyChanged("OpState")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property OpCompleted() As Boolean
            Get
                Return Me.opCompletedField
            End Get
            Set
                Me.opCompletedField = value
                Me.RaisePropertyChanged("OpCompleted")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property OpErrors() As String
            Get
                Return Me.opErrorsField
            End Get
            Set
                Me.opErrorsField = value
                Me.RaisePropertyChanged("OpErrors")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property Deleted() As System.Nullable(Of Boolean)
            Get
                Return Me.deletedField
            End Get
            Set
                Me.deletedField = value
                Me.RaisePropertyChanged("Deleted")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is backed by a hidden PropertyChangedEvent field, as in the other classes.
        ''' RaisePropertyChanged below reads it directly, so the two must keep matching names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-test pattern: the delegate is read once, so a concurrent unsubscribe
        ''' cannot cause a call on Nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is read once into a local. Any subscribe or unsubscribe after this line
            ' affects only later raises, not the one under way.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ServizioConservazioneParams
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The Order 0 to 2 identifiers and the Order 8 to 10 identifiers are nullable Longs,
        ''' written as xsi:nil when Nothing. Their counterparts sit after the four string settings
        ''' rather than next to them, so they must be matched by name, not by position.
        ''' </summary>
        Private idTipologiaSdCFattureFAPAField As System.Nullable(Of Long)
        
        Private idTipologiaSdCNotificheFAPAField As System.Nullable(Of Long)
        
        Private idTipologiaSdCAllegatiFeAField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' IdAziendaSdC and IdFirmatario are Nullable(Of Integer), while the other numeric
        ''' identifiers are Long. In a file compiled with Option Strict Off, assigning a Long value
        ''' here compiles, but a value above Integer.MaxValue, such as 3000000000, throws
        ''' OverflowException at run time.
        ''' </summary>
        Private idAziendaSdCField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The four String settings from Order 4 to 7 have no IsNullable, so each is left out of
        ''' the output when Nothing. Their setters store whatever is passed, with no trimming,
        ''' format check or length limit.
        ''' </summary>
        Private idSetupSdCField As String
        
        Private urlSdCField As String
        
        Private usernameSdCField As String
        
        ''' <summary>
        ''' PasswordSdC is stored and notified exactly like the other strings.
        ''' PropertyChangedEventArgs carries only the property name, so handlers must read the
        ''' property itself to get the value.
        ''' </summary>
        Private passwordSdCField As String
        
        Private idTipologiaSdCFattureFPPAField As System.Nullable(Of Long)
        
        Private idTipologiaSdCNotificheFPPAField As System.Nullable(Of Long)
        
        Private idTipologiaSdCAllegatiFePField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' IdFirmatario is the last element, Order 11. A new setting added after it needs Order 12
        ''' so that it is written after this element.
        ''' </summary>
        Private idFirmatarioField As System.Nullable(Of Integer)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property IdTipologiaSdCFattureFAPA() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCFattureFAPAField
            End Get
            Set
                Me.idTipologiaSdCFattureFAPAField = value
                Me.RaisePropertyChanged("IdTipologiaSdCFattureFAPA")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property IdTipologiaSdCNotificheFAPA() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCNotificheFAPAField
            End Get
            Set
                Me.idTipologiaSdCNotificheFAPAField = value
                Me.RaisePropertyChanged("IdTipologiaSdCNotificheFAPA")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property IdTipologiaSdCAllegatiFeA() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCAllegatiFeAField
            End Get
            Set
                Me.idTipologiaSdCAllegatiFeAField = value
                Me.RaisePropertyChanged("IdTipologiaSdCAllegatiFeA")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property IdSetupSdC() As String
            Get
                Return Me.idSetupSdCField
            End Get
            Set
                Me.idSetupSdCField = value
                Me.RaisePropertyChanged("IdSetupSdC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property UrlSdC() As String
            Get
                Return Me.urlSdCField
            End Get
            Set
                Me.urlSdCField = value
                Me.RaisePropertyChanged("UrlSdC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property UsernameSdC() As String
            Get
                Return Me.usernameSdCField
            End Get
            Set
                Me.usernameSdCField = value
                Me.RaisePropertyChanged("UsernameSdC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property PasswordSdC() As String
            Get
                Return Me.passwordSdCField
            End Get
            Set
                Me.passwordSdCField = value
                Me.RaisePropertyChanged("PasswordSdC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property IdTipologiaSdCFattureFPPA() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCFattureFPPAField
            End Get
            Set
                Me.idTipologiaSdCFattureFPPAField = value
                Me.RaisePropertyChanged("IdTipologiaSdCFattureFPPA")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property IdTipologiaSdCNotificheFPPA() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCNotificheFPPAField
            End Get
            Set
                Me.idTipologiaSdCNotificheFPPAField = value
                Me.RaisePropertyChanged("IdTipologiaSdCNotificheFPPA")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property IdTipologiaSdCAllegatiFeP() As System.Nullable(Of Long)
            Get
                Return Me.idTipologiaSdCAllegatiFePField
            End Get
            Set
                Me.idTipologiaSdCAllegatiFePField = value
                Me.RaisePropertyChanged("IdTipologiaSdCAllegatiFeP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
        ''' The subscriber list lives in this event's hidden backing field. An object that
        ''' subscribes stays referenced by this instance until it removes its handler.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-test pattern, with the delegate read once before invoking.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local once, so a concurrent unsubscribe cannot leave the
            ' call below running on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' A new PropertyChangedEventArgs is created for each raise. Because the setters do
                ' not compare old and new values, deserializing a full element with all twelve
                ' children creates twelve of them when a handler is attached.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
