' Defines four classes that the DataContractSerializer maps to and from XML elements in one fixed
' contract namespace. Each class keeps its values in private backing fields and exposes each one
' through a DataMember property. A setter stores a new value only when it differs from the current
' one, then calls that class's own RaisePropertyChanged to fire PropertyChanged for any listeners.
' ExtensionData lets XML elements that a class does not know survive a read-then-write round trip.
' The classes share no state and need no call order, so each instance stands alone.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace DorvoRoWS
    
    ''' <summary>
    ''' The DataContract Name and Namespace, not the class name, decide which XML element the
    ''' serializer reads and writes. Renaming the class is invisible on the wire, but editing either
    ''' string stops it matching the other side. Serializable also allows field-based runtime
    ''' serialization, which is why the backing fields carry NonSerialized and OptionalField.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RequestLegalStorageHistory", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Public Class RequestLegalStorageHistory
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension data out of field-based runtime serialization; the
        ''' DataContractSerializer handles it separately through the IExtensibleDataObject property
        ''' below.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization accept a stream that lacks this field,
        ''' leaving the field at its default. Because it is Nullable, Deleted stays Nothing until
        ''' set, which keeps "not sent" distinct from False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DeletedField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ID_ConservationSystemField As String
        
        ''' <summary>
        ''' An unset identifier is Nothing rather than 0, so code reading it must check HasValue
        ''' before using Value, or it throws.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ID_RequestLegalStorageHistoryField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdCustomerServiceField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InsertDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Unlike Deleted, this is a plain Boolean, so a missing value and an explicit False look
        ''' the same: both read back as False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpCompletedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpErrorsField As String
        
        ''' <summary>
        ''' Holds the default of its type until it is set, because no constructor assigns the
        ''' fields.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OpStateField As RequestLegalStorageHistoryState
        
        ''' <summary>
        ''' In this class ServiceType is a String, while the two response-item classes below declare
        ''' a member of the same name with the ServiceType type. Values cannot be copied between
        ''' them without a conversion.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UpdateDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' During reading, the serializer fills this with XML content that matched no DataMember,
        ''' and it writes that content back out on the next serialization, so extra elements from
        ''' the sender are not lost. Browsable(False) hides it from property grids. Unlike the other
        ''' setters, its setter raises no PropertyChanged.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Name or Order given, the element name is the property name and the serializer
        ''' orders members alphabetically, so renaming a property changes its element name and
        ''' possibly its position. The serializer assigns through these setters when reading. No
        ''' handler can be attached at that point, so no events fire during deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deleted() As System.Nullable(Of Boolean)
            Get
                Return Me.DeletedField
            End Get
            Set
                ' Nullable equality treats two Nothing values as equal and treats Nothing as
                ' different from any value. Setting False when the field is Nothing stores False
                ' and raises "Deleted", while setting Nothing again does neither.
                If (Me.DeletedField.Equals(value) <> true) Then
                    Me.DeletedField = value
                    Me.RaisePropertyChanged("Deleted")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ID_ConservationSystem() As String
            Get
                Return Me.ID_ConservationSystemField
            End Get
            Set
                ' String setters compare references, not text. Assigning Nothing over Nothing is
                ' skipped, but assigning text equal to the current value held in a different
                ' string instance, for example one built with String.Concat, still stores it and
                ' raises the event.
                If (Object.ReferenceEquals(Me.ID_ConservationSystemField, value) <> true) Then
                    Me.ID_ConservationSystemField = value
                    Me.RaisePropertyChanged("ID_ConservationSystem")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ID_RequestLegalStorageHistory() As System.Nullable(Of Long)
            Get
                Return Me.ID_RequestLegalStorageHistoryField
            End Get
            Set
                ' With the field at Nothing, assigning 5 stores it and raises the event. Assigning
                ' 5 again compares the wrapped values, finds them equal, and skips both the store
                ' and the event.
                If (Me.ID_RequestLegalStorageHistoryField.Equals(value) <> true) Then
                    Me.ID_RequestLegalStorageHistoryField = value
                    Me.RaisePropertyChanged("ID_RequestLegalStorageHistory")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdCustomerService() As System.Nullable(Of Long)
            Get
                Return Me.IdCustomerServiceField
            End Get
            Set
                If (Me.IdCustomerServiceField.Equals(value) <> true) Then
                    Me.IdCustomerServiceField = value
                    Me.RaisePropertyChanged("IdCustomerService")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InsertDate() As System.Nullable(Of Date)
            Get
                Return Me.InsertDateField
            End Get
            Set
                ' Date equality compares only the tick count and ignores Kind. Replacing a Local
                ' date with a Utc date of the same ticks counts as no change, so the field keeps
                ' the old Kind and no event is raised.
                If (Me.InsertDateField.Equals(value) <> true) Then
                    Me.InsertDateField = value
                    Me.RaisePropertyChanged("InsertDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpCompleted() As Boolean
            Get
                Return Me.OpCompletedField
            End Get
            Set
                ' Each real change flips the field and raises exactly one event, while repeated
                ' assignments of the same value are silent.
                If (Me.OpCompletedField.Equals(value) <> true) Then
                    Me.OpCompletedField = value
                    Me.RaisePropertyChanged("OpCompleted")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpErrors() As String
            Get
                Return Me.OpErrorsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OpErrorsField, value) <> true) Then
                    Me.OpErrorsField = value
                    Me.RaisePropertyChanged("OpErrors")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OpState() As RequestLegalStorageHistoryState
            Get
                Return Me.OpStateField
            End Get
            Set
                ' Compared with the value's own Equals, so only a different value leads to the
                ' store and the "OpState" notification.
                If (Me.OpStateField.Equals(value) <> true) Then
                    Me.OpStateField = value
                    Me.RaisePropertyChanged("OpState")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceType() As String
            Get
                Return Me.ServiceTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceTypeField, value) <> true) Then
                    Me.ServiceTypeField = value
                    Me.RaisePropertyChanged("ServiceType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same tick-only Date rule as InsertDate. Nothing here keeps UpdateDate later
        ''' than InsertDate, because the two are set independently.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UpdateDate() As System.Nullable(Of Date)
            Get
                Return Me.UpdateDateField
            End Get
            Set
                If (Me.UpdateDateField.Equals(value) <> true) Then
                    Me.UpdateDateField = value
                    Me.RaisePropertyChanged("UpdateDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly. Handlers added with AddHandler are combined into
        ''' that field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every DataMember setter calls this with its property's name as a literal string.
        ''' Renaming a property without changing that literal leaves listeners receiving the old
        ''' name. The method is Protected so derived classes can raise notifications for their own
        ''' members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the test and the call cannot leave a Nothing reference to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Operator precedence makes this Not (propertyChanged Is Nothing). With no
            ' subscribers, the method does nothing.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread. A handler that throws makes
                ' the property assignment throw after the field has already been updated.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a status record: a customer id, document and service types, run and error flags, an
    ''' overall state, a last error message and a document total. It also holds per-prefix groups
    ''' (PDA, PDD, PDV, RDV), each with its own state and last error. The groups are not uniform:
    ''' PDA and PDD have a MailTo member, PDA, PDV and RDV have a document total, and PDD has none.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetServiceDeactivationStatusResponseItem", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Public Class GetServiceDeactivationStatusResponseItem
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' An Integer, so a Long such as IdCustomerService must be narrowed with CInt before being
        ''' copied here. Under Option Strict that conversion throws OverflowException for values
        ''' above 2147483647.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocTypeField As DocType
        
        ''' <summary>
        ''' IsError and IsRunning are independent Booleans; nothing here stops both being True at
        ''' once or ties either one to State.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsErrorField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsRunningField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PDALastErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PDAMailToField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PDAStateField As StorageState
        
        ''' <summary>
        ''' Long counters default to 0 when the element is absent, so 0 can mean either "none" or
        ''' "not sent".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PDATotalDocumentsField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PDDLastErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PDDMailToField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PDDStateField As StorageState
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PDVLastErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PDVStateField As StorageState
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PDVTotalDocumentsField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RDVLastErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RDVStateField As StorageState
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RDVTotalDocumentsField As Long
        
        ''' <summary>
        ''' A plain Date, so until set it holds Date.MinValue rather than Nothing, and readers must
        ''' treat that value as "no date".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ScheduledStartDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceTypeField As ServiceType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StateField As StorageState
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalDocumentsField As Long
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomerId() As Integer
            Get
                Return Me.CustomerIdField
            End Get
            Set
                If (Me.CustomerIdField.Equals(value) <> true) Then
                    Me.CustomerIdField = value
                    Me.RaisePropertyChanged("CustomerId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocType() As DocType
            Get
                Return Me.DocTypeField
            End Get
            Set
                If (Me.DocTypeField.Equals(value) <> true) Then
                    Me.DocTypeField = value
                    Me.RaisePropertyChanged("DocType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsError() As Boolean
            Get
                Return Me.IsErrorField
            End Get
            Set
                If (Me.IsErrorField.Equals(value) <> true) Then
                    Me.IsErrorField = value
                    Me.RaisePropertyChanged("IsError")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsRunning() As Boolean
            Get
                Return Me.IsRunningField
            End Get
            Set
                If (Me.IsRunningField.Equals(value) <> true) Then
                    Me.IsRunningField = value
                    Me.RaisePropertyChanged("IsRunning")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastErrorMessage() As String
            Get
                Return Me.LastErrorMessageField
            End Get
            Set
                ' Independent of the four per-prefix error messages; setting one changes none of
                ' the others.
                If (Object.ReferenceEquals(Me.LastErrorMessageField, value) <> true) Then
                    Me.LastErrorMessageField = value
                    Me.RaisePropertyChanged("LastErrorMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PDALastErrorMessage() As String
            Get
                Return Me.PDALastErrorMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PDALastErrorMessageField, value) <> true) Then
                    Me.PDALastErrorMessageField = value
                    Me.RaisePropertyChanged("PDALastErrorMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PDAMailTo() As String
            Get
                Return Me.PDAMailToField
            End Get
            Set
                ' Stored exactly as given; no format check happens here, and the same holds for
                ' PDDMailTo.
                If (Object.ReferenceEquals(Me.PDAMailToField, value) <> true) Then
                    Me.PDAMailToField = value
                    Me.RaisePropertyChanged("PDAMailTo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PDAState() As StorageState
            Get
                Return Me.PDAStateField
            End Get
            Set
                ' This and the other four StorageState members (PDDState, PDVState, RDVState,
                ' State) are set separately, and none is derived from another.
                If (Me.PDAStateField.Equals(value) <> true) Then
                    Me.PDAStateField = value
                    Me.RaisePropertyChanged("PDAState")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PDATotalDocuments() As Long
            Get
                Return Me.PDATotalDocumentsField
            End Get
            Set
                If (Me.PDATotalDocumentsField.Equals(value) <> true) Then
                    Me.PDATotalDocumentsField = value
                    Me.RaisePropertyChanged("PDATotalDocuments")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PDDLastErrorMessage() As String
            Get
                Return Me.PDDLastErrorMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PDDLastErrorMessageField, value) <> true) Then
                    Me.PDDLastErrorMessageField = value
                    Me.RaisePropertyChanged("PDDLastErrorMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PDDMailTo() As String
            Get
                Return Me.PDDMailToField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PDDMailToField, value) <> true) Then
                    Me.PDDMailToField = value
                    Me.RaisePropertyChanged("PDDMailTo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PDDState() As StorageState
            Get
                Return Me.PDDStateField
            End Get
            Set
                If (Me.PDDStateField.Equals(value) <> true) Then
                    Me.PDDStateField = value
                    Me.RaisePropertyChanged("PDDState")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PDVLastErrorMessage() As String
            Get
                Return Me.PDVLastErrorMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PDVLastErrorMessageField, value) <> true) Then
                    Me.PDVLastErrorMessageField = value
                    Me.RaisePropertyChanged("PDVLastErrorMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PDVState() As StorageState
            Get
                Return Me.PDVStateField
            End Get
            Set
                If (Me.PDVStateField.Equals(value) <> true) Then
                    Me.PDVStateField = value
                    Me.RaisePropertyChanged("PDVState")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PDVTotalDocuments() As Long
            Get
                Return Me.PDVTotalDocumentsField
            End Get
            Set
                If (Me.PDVTotalDocumentsField.Equals(value) <> true) Then
                    Me.PDVTotalDocumentsField = value
                    Me.RaisePropertyChanged("PDVTotalDocuments")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RDVLastErrorMessage() As String
            Get
                Return Me.RDVLastErrorMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RDVLastErrorMessageField, value) <> true) Then
                    Me.RDVLastErrorMessageField = value
                    Me.RaisePropertyChanged("RDVLastErrorMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RDVState() As StorageState
            Get
                Return Me.RDVStateField
            End Get
            Set
                If (Me.RDVStateField.Equals(value) <> true) Then
                    Me.RDVStateField = value
                    Me.RaisePropertyChanged("RDVState")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RDVTotalDocuments() As Long
            Get
                Return Me.RDVTotalDocumentsField
            End Get
            Set
                If (Me.RDVTotalDocumentsField.Equals(value) <> true) Then
                    Me.RDVTotalDocumentsField = value
                    Me.RaisePropertyChanged("RDVTotalDocuments")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ScheduledStartDate() As Date
            Get
                Return Me.ScheduledStartDateField
            End Get
            Set
                ' Uses the same tick-only Date comparison as InsertDate, so a change of Kind alone
                ' raises no event.
                If (Me.ScheduledStartDateField.Equals(value) <> true) Then
                    Me.ScheduledStartDateField = value
                    Me.RaisePropertyChanged("ScheduledStartDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceType() As ServiceType
            Get
                Return Me.ServiceTypeField
            End Get
            Set
                If (Me.ServiceTypeField.Equals(value) <> true) Then
                    Me.ServiceTypeField = value
                    Me.RaisePropertyChanged("ServiceType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property State() As StorageState
            Get
                Return Me.StateField
            End Get
            Set
                If (Me.StateField.Equals(value) <> true) Then
                    Me.StateField = value
                    Me.RaisePropertyChanged("State")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Not computed from PDATotalDocuments, PDVTotalDocuments and RDVTotalDocuments; all four
        ''' hold whatever was set or received.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalDocuments() As Long
            Get
                Return Me.TotalDocumentsField
            End Get
            Set
                If (Me.TotalDocumentsField.Equals(value) <> true) Then
                    Me.TotalDocumentsField = value
                    Me.RaisePropertyChanged("TotalDocuments")
                End If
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
    ''' Holds counters for one DocType and ServiceType pair: an overall total and three per-prefix
    ''' totals. These are plain stored values with no check that they add up. For example,
    ''' TotalDocuments 10 with TotalPDA 4, TotalPDV 3 and TotalRDV 2 is kept as it is.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetElectronicInvoiceLegalStorageCountersResponseItem", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Public Class GetElectronicInvoiceLegalStorageCountersResponseItem
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocTypeField As DocType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceTypeField As ServiceType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalDocumentsField As Long
        
        ''' <summary>
        ''' Like the other totals, this starts at 0 and accepts any Long, including a negative one,
        ''' because the setter does no range check.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalPDAField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalPDVField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TotalRDVField As Long
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocType() As DocType
            Get
                Return Me.DocTypeField
            End Get
            Set
                If (Me.DocTypeField.Equals(value) <> true) Then
                    Me.DocTypeField = value
                    Me.RaisePropertyChanged("DocType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceType() As ServiceType
            Get
                Return Me.ServiceTypeField
            End Get
            Set
                If (Me.ServiceTypeField.Equals(value) <> true) Then
                    Me.ServiceTypeField = value
                    Me.RaisePropertyChanged("ServiceType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalDocuments() As Long
            Get
                Return Me.TotalDocumentsField
            End Get
            Set
                If (Me.TotalDocumentsField.Equals(value) <> true) Then
                    Me.TotalDocumentsField = value
                    Me.RaisePropertyChanged("TotalDocuments")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalPDA() As Long
            Get
                Return Me.TotalPDAField
            End Get
            Set
                If (Me.TotalPDAField.Equals(value) <> true) Then
                    Me.TotalPDAField = value
                    Me.RaisePropertyChanged("TotalPDA")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalPDV() As Long
            Get
                Return Me.TotalPDVField
            End Get
            Set
                If (Me.TotalPDVField.Equals(value) <> true) Then
                    Me.TotalPDVField = value
                    Me.RaisePropertyChanged("TotalPDV")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TotalRDV() As Long
            Get
                Return Me.TotalRDVField
            End Get
            Set
                If (Me.TotalRDVField.Equals(value) <> true) Then
                    Me.TotalRDVField = value
                    Me.RaisePropertyChanged("TotalRDV")
                End If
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
    ''' Carries three values together: an index, an identifier and a Decimal amount. Nothing here
    ''' validates them, so a negative index or a negative total is stored as given.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdateBodyTotalRequest", [Namespace]:="http://schemas.datacontract.org/2004/07/FPPA.Wcf.DTO"),  _
     System.SerializableAttribute()>  _
    Public Class UpdateBodyTotalRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Starts at 0 when not set, so an unset BodyIndex cannot be told apart from index 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BodyIndexField As Integer
        
        ''' <summary>
        ''' A non-nullable Long, so an absent identifier reads back as 0 rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdSdiField As Long
        
        ''' <summary>
        ''' Decimal holds exact base-10 amounts, so a value such as 0.1 is stored without the binary
        ''' rounding a Double would apply.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NewTotalField As Decimal
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BodyIndex() As Integer
            Get
                Return Me.BodyIndexField
            End Get
            Set
                If (Me.BodyIndexField.Equals(value) <> true) Then
                    Me.BodyIndexField = value
                    Me.RaisePropertyChanged("BodyIndex")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdSdi() As Long
            Get
                Return Me.IdSdiField
            End Get
            Set
                If (Me.IdSdiField.Equals(value) <> true) Then
                    Me.IdSdiField = value
                    Me.RaisePropertyChanged("IdSdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NewTotal() As Decimal
            Get
                Return Me.NewTotalField
            End Get
            Set
                ' Decimal equality ignores scale. With NewTotal at 10.5D, assigning 10.50D
                ' compares equal, so the field keeps 10.5D and no event fires, even though the two
                ' print differently.
                If (Me.NewTotalField.Equals(value) <> true) Then
                    Me.NewTotalField = value
                    Me.RaisePropertyChanged("NewTotal")
                End If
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
