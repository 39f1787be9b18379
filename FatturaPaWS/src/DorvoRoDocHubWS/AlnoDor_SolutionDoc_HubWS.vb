' Defines the XML data objects for an invoice search and an invoice file request, written and read
' by XmlSerializer. Three condition base classes (over nullable StatoArchiviazione, String and
' Long) each hold comparison operands: a Between array, equal and not-equal values, ordered
' bounds, and an IsNull test. Subclasses add an In list and, for strings, StartsWith and Contains.
' ElectronicInvoiceListWsFilter groups one such condition per searchable field with date bounds,
' flags and a list of property names. Every setter stores its value and then raises
' PropertyChanged through its class's protected RaisePropertyChanged, and the serializer writes
' elements in each property's declared Order.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace DorvoRoDocHubWS
    
    ''' <summary>
    ''' Comparison operands over nullable StatoArchiviazione values. XmlInclude lets a property
    ''' declared as this type hold a NumberConditionOfNullableOfStatoArchiviazione; the serializer
    ''' then tags the element with xsi:type so the reading side can rebuild the subclass. Nothing
    ''' here checks that only one operand is set, so several may travel together.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NumberConditionOfNullableOfStatoArchiviazione)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BasicConditionOfNullableOfStatoArchiviazione
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Between operands; the array's length is not checked here, so every element it holds is
        ''' serialized, and a Nothing array leaves the wrapper element out entirely.
        ''' </summary>
        Private betweenField() As System.Nullable(Of StatoArchiviazione)
        
        Private isEqualField As System.Nullable(Of StatoArchiviazione)
        
        Private isNotEqualField As System.Nullable(Of StatoArchiviazione)
        
        Private greaterThanField As System.Nullable(Of StatoArchiviazione)
        
        Private greaterThanOrEqualField As System.Nullable(Of StatoArchiviazione)
        
        Private lessThanField As System.Nullable(Of StatoArchiviazione)
        
        Private lessThanOrEqualField As System.Nullable(Of StatoArchiviazione)
        
        Private isNullField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' XmlArray writes a Between wrapper element with one child per item; Order 0 puts it first
        ''' among this class's own elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute()>  _
        Public Property Between() As System.Nullable(Of StatoArchiviazione)()
            Get
                Return Me.betweenField
            End Get
            Set
                Me.betweenField = value
                Me.RaisePropertyChanged("Between")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true makes an unset (Nothing) operand serialize as an element marked xsi:nil
        ''' instead of being omitted, so each of the seven scalar operands of this class appears on
        ''' every write.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property IsEqual() As System.Nullable(Of StatoArchiviazione)
            Get
                Return Me.isEqualField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler reading IsEqual sees
                ' the new value; the event fires on every assignment, even when the value is
                ' unchanged.
                Me.isEqualField = value
                Me.RaisePropertyChanged("IsEqual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property IsNotEqual() As System.Nullable(Of StatoArchiviazione)
            Get
                Return Me.isNotEqualField
            End Get
            Set
                Me.isNotEqualField = value
                Me.RaisePropertyChanged("IsNotEqual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property GreaterThan() As System.Nullable(Of StatoArchiviazione)
            Get
                Return Me.greaterThanField
            End Get
            Set
                Me.greaterThanField = value
                Me.RaisePropertyChanged("GreaterThan")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property GreaterThanOrEqual() As System.Nullable(Of StatoArchiviazione)
            Get
                Return Me.greaterThanOrEqualField
            End Get
            Set
                Me.greaterThanOrEqualField = value
                Me.RaisePropertyChanged("GreaterThanOrEqual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property LessThan() As System.Nullable(Of StatoArchiviazione)
            Get
                Return Me.lessThanField
            End Get
            Set
                Me.lessThanField = value
                Me.RaisePropertyChanged("LessThan")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property LessThanOrEqual() As System.Nullable(Of StatoArchiviazione)
            Get
                Return Me.lessThanOrEqualField
            End Get
            Set
                Me.lessThanOrEqualField = value
                Me.RaisePropertyChanged("LessThanOrEqual")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Boolean test; Nothing is written as xsi:nil like the other operands, which the
        ''' XML keeps distinct from an explicit False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property IsNull() As System.Nullable(Of Boolean)
            Get
                Return Me.isNullField
            End Get
            Set
                Me.isNullField = value
                Me.RaisePropertyChanged("IsNull")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden PropertyChangedEvent field, which RaisePropertyChanged
        ''' reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so subclasses raise the same event for their own properties. The name passed
        ''' must match the property's name exactly for listeners that look properties up by name;
        ''' renaming a property means updating its string in the setter too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the test and the call cannot turn the invocation into a call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the call is skipped, so setters
            ' behave the same whether or not anyone listens.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds an In list to the base operands; properties declared as the base type can carry this
    ''' class because of the base's XmlInclude.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class NumberConditionOfNullableOfStatoArchiviazione
        Inherits BasicConditionOfNullableOfStatoArchiviazione
        
        Private inField() As System.Nullable(Of StatoArchiviazione)
        
        ''' <summary>
        ''' In is a VB keyword, so the property name is bracketed; the XML element name is still In.
        ''' Order restarts at 0 because the serializer orders each class level separately, writing
        ''' the base class's elements before this one.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute()>  _
        Public Property [In]() As System.Nullable(Of StatoArchiviazione)()
            Get
                Return Me.inField
            End Get
            Set
                Me.inField = value
                ' Uses the inherited protected helper, so subscribers to the base event are told
                ' of In changes as well.
                Me.RaisePropertyChanged("In")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' String counterpart of the condition base. Two XmlInclude entries cover both subclass levels,
    ''' so a property typed as this class can carry either NumberConditionOfString or
    ''' StringCondition.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NumberConditionOfString)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StringCondition)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BasicConditionOfString
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private betweenField() As String
        
        Private isEqualField As String
        
        Private isNotEqualField As String
        
        Private greaterThanField As String
        
        Private greaterThanOrEqualField As String
        
        Private lessThanField As String
        
        Private lessThanOrEqualField As String
        
        Private isNullField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' No XmlArrayItem here, so each string item takes the serializer's default element name
        ''' for String.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Between() As String()
            Get
                Return Me.betweenField
            End Get
            Set
                Me.betweenField = value
                Me.RaisePropertyChanged("Between")
            End Set
        End Property
        
        ''' <summary>
        ''' Without IsNullable, a Nothing string is simply omitted from the XML, so only operands
        ''' that were set appear; an empty string, by contrast, is written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IsEqual() As String
            Get
                Return Me.isEqualField
            End Get
            Set
                Me.isEqualField = value
                Me.RaisePropertyChanged("IsEqual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property IsNotEqual() As String
            Get
                Return Me.isNotEqualField
            End Get
            Set
                Me.isNotEqualField = value
                Me.RaisePropertyChanged("IsNotEqual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property GreaterThan() As String
            Get
                Return Me.greaterThanField
            End Get
            Set
                Me.greaterThanField = value
                Me.RaisePropertyChanged("GreaterThan")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property GreaterThanOrEqual() As String
            Get
                Return Me.greaterThanOrEqualField
            End Get
            Set
                Me.greaterThanOrEqualField = value
                Me.RaisePropertyChanged("GreaterThanOrEqual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property LessThan() As String
            Get
                Return Me.lessThanField
            End Get
            Set
                Me.lessThanField = value
                Me.RaisePropertyChanged("LessThan")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property LessThanOrEqual() As String
            Get
                Return Me.lessThanOrEqualField
            End Get
            Set
                Me.lessThanOrEqualField = value
                Me.RaisePropertyChanged("LessThanOrEqual")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the string operands above, IsNull keeps IsNullable:=true, so an unset value is
        ''' still written as xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property IsNull() As System.Nullable(Of Boolean)
            Get
                Return Me.isNullField
            End Get
            Set
                Me.isNullField = value
                Me.RaisePropertyChanged("IsNull")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each base class carries its own event and helper because the three condition bases share
        ''' no ancestor other than Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Its own XmlInclude of StringCondition lets properties declared as NumberConditionOfString,
    ''' such as several filter fields below, carry a StringCondition.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StringCondition)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class NumberConditionOfString
        Inherits BasicConditionOfString
        
        Private inField() As String
        
        ''' <summary>
        ''' Same rules as the base Between array: Nothing omits the element, and items use the
        ''' default String element name.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property [In]() As String()
            Get
                Return Me.inField
            End Get
            Set
                Me.inField = value
                Me.RaisePropertyChanged("In")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds prefix and substring operands, so an instance carries all three levels, serialized base
    ''' first: Between through IsNull, then In, then StartsWith and Contains.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class StringCondition
        Inherits NumberConditionOfString
        
        Private startsWithField As String
        
        Private containsField As String
        
        ''' <summary>
        ''' Nothing omits the element; the value is sent as given, with no trimming or case folding
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property StartsWith() As String
            Get
                Return Me.startsWithField
            End Get
            Set
                Me.startsWithField = value
                Me.RaisePropertyChanged("StartsWith")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Contains() As String
            Get
                Return Me.containsField
            End Get
            Set
                ' Uses the same inherited helper as In, two levels up the hierarchy.
                Me.containsField = value
                Me.RaisePropertyChanged("Contains")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Condition over 64-bit integers. Unlike the other two bases, its scalar operands are plain
    ''' Long rather than Nullable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NumberConditionOfInt64)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BasicConditionOfInt64
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private betweenField() As Long
        
        ''' <summary>
        ''' Plain Long fields default to 0, so every scalar operand below is written on each
        ''' serialization; a condition with only GreaterThan assigned still sends IsEqual,
        ''' IsNotEqual, GreaterThanOrEqual, LessThan and LessThanOrEqual as 0.
        ''' </summary>
        Private isEqualField As Long
        
        Private isNotEqualField As Long
        
        Private greaterThanField As Long
        
        Private greaterThanOrEqualField As Long
        
        Private lessThanField As Long
        
        Private lessThanOrEqualField As Long
        
        Private isNullField As System.Nullable(Of Boolean)
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Between() As Long()
            Get
                Return Me.betweenField
            End Get
            Set
                Me.betweenField = value
                Me.RaisePropertyChanged("Between")
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable setting here since a Long can never be Nothing; in the XML an unassigned
        ''' operand and an explicit 0 look the same.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IsEqual() As Long
            Get
                Return Me.isEqualField
            End Get
            Set
                Me.isEqualField = value
                Me.RaisePropertyChanged("IsEqual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property IsNotEqual() As Long
            Get
                Return Me.isNotEqualField
            End Get
            Set
                Me.isNotEqualField = value
                Me.RaisePropertyChanged("IsNotEqual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property GreaterThan() As Long
            Get
                Return Me.greaterThanField
            End Get
            Set
                Me.greaterThanField = value
                Me.RaisePropertyChanged("GreaterThan")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property GreaterThanOrEqual() As Long
            Get
                Return Me.greaterThanOrEqualField
            End Get
            Set
                Me.greaterThanOrEqualField = value
                Me.RaisePropertyChanged("GreaterThanOrEqual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property LessThan() As Long
            Get
                Return Me.lessThanField
            End Get
            Set
                Me.lessThanField = value
                Me.RaisePropertyChanged("LessThan")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property LessThanOrEqual() As Long
            Get
                Return Me.lessThanOrEqualField
            End Get
            Set
                Me.lessThanOrEqualField = value
                Me.RaisePropertyChanged("LessThanOrEqual")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull is the only nullable operand in this class, so it is the one that can be sent as
        ''' xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property IsNull() As System.Nullable(Of Boolean)
            Get
                Return Me.isNullField
            End Get
            Set
                Me.isNullField = value
                Me.RaisePropertyChanged("IsNull")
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
    ''' Adds an In list of Long values to the integer base operands.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class NumberConditionOfInt64
        Inherits BasicConditionOfInt64
        
        Private inField() As Long
        
        ''' <summary>
        ''' A Nothing array omits the element while an empty array writes an empty wrapper; for
        ''' example In = {5, 9} yields a wrapper with two long child elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property [In]() As Long()
            Get
                Return Me.inField
            End Get
            Set
                Me.inField = value
                Me.RaisePropertyChanged("In")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Search filter for an invoice list: optional date bounds and flags, one condition object per
    ''' searchable field, a range condition and a list of property names. Each condition property is
    ''' a reference that stays Nothing unless assigned, and since these elements are not marked
    ''' IsNullable, a Nothing condition is left out of the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ElectronicInvoiceListWsFilter
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dateStartField As System.Nullable(Of Date)
        
        Private dateEndField As System.Nullable(Of Date)
        
        Private proformaField As System.Nullable(Of Boolean)
        
        Private isCoworkerField As System.Nullable(Of Boolean)
        
        Private dataCustomerServicesConsumptionField As Boolean
        
        Private idSdiField As NumberConditionOfInt64
        
        Private filenameZipField As StringCondition
        
        Private filenameInvoiceField As StringCondition
        
        Private statusLegalStorageField As NumberConditionOfNullableOfStatoArchiviazione
        
        Private stateDataProcessingField As String
        
        Private recipientNameField As StringCondition
        
        Private recipientVatField As StringCondition
        
        Private recipientFiscalCodeField As StringCondition
        
        Private senderNameField As StringCondition
        
        Private senderVatField As StringCondition
        
        Private senderFiscalCodeField As StringCondition
        
        Private invoiceDateField As StringCondition
        
        Private electronicInvoiceStateField As NumberConditionOfString
        
        Private electronicInvoiceOutcomeField As NumberConditionOfString
        
        Private transmissionFormatField As NumberConditionOfString
        
        Private invoiceNumberField As StringCondition
        
        Private documentTypeField As NumberConditionOfString
        
        Private autoInvoiceTD01Field As System.Nullable(Of Boolean)
        
        Private rangeConditionField As RangeCondition
        
        Private propertiesToGetField() As String
        
        ''' <summary>
        ''' Date values serialize as xs:dateTime; Nothing writes xsi:nil because of IsNullable, so
        ''' both date bounds always appear.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property DateStart() As System.Nullable(Of Date)
            Get
                Return Me.dateStartField
            End Get
            Set
                Me.dateStartField = value
                Me.RaisePropertyChanged("DateStart")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property DateEnd() As System.Nullable(Of Date)
            Get
                Return Me.dateEndField
            End Get
            Set
                Me.dateEndField = value
                Me.RaisePropertyChanged("DateEnd")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable flag: Nothing is sent as xsi:nil, distinct from True or False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Proforma() As System.Nullable(Of Boolean)
            Get
                Return Me.proformaField
            End Get
            Set
                Me.proformaField = value
                Me.RaisePropertyChanged("Proforma")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property IsCoworker() As System.Nullable(Of Boolean)
            Get
                Return Me.isCoworkerField
            End Get
            Set
                Me.isCoworkerField = value
                Me.RaisePropertyChanged("IsCoworker")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain Boolean, so it is written on every serialization and is False when never set,
        ''' unlike the nullable flags above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property DataCustomerServicesConsumption() As Boolean
            Get
                Return Me.dataCustomerServicesConsumptionField
            End Get
            Set
                Me.dataCustomerServicesConsumptionField = value
                Me.RaisePropertyChanged("DataCustomerServicesConsumption")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared as the Int64 number condition, so it carries In as well as the base operands;
        ''' its Long operands go out as 0 when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property IdSdi() As NumberConditionOfInt64
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        ''' <summary>
        ''' StringCondition gives this field the full operand set, StartsWith and Contains included.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property FilenameZip() As StringCondition
            Get
                Return Me.filenameZipField
            End Get
            Set
                Me.filenameZipField = value
                Me.RaisePropertyChanged("FilenameZip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property FilenameInvoice() As StringCondition
            Get
                Return Me.filenameInvoiceField
            End Get
            Set
                Me.filenameInvoiceField = value
                Me.RaisePropertyChanged("FilenameInvoice")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the nullable StatoArchiviazione condition, whose operands each serialize as xsi:nil
        ''' when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property StatusLegalStorage() As NumberConditionOfNullableOfStatoArchiviazione
            Get
                Return Me.statusLegalStorageField
            End Get
            Set
                Me.statusLegalStorageField = value
                Me.RaisePropertyChanged("StatusLegalStorage")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string rather than a condition, so it holds a single value; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property StateDataProcessing() As String
            Get
                Return Me.stateDataProcessingField
            End Get
            Set
                Me.stateDataProcessingField = value
                Me.RaisePropertyChanged("StateDataProcessing")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property RecipientName() As StringCondition
            Get
                Return Me.recipientNameField
            End Get
            Set
                Me.recipientNameField = value
                Me.RaisePropertyChanged("RecipientName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property RecipientVat() As StringCondition
            Get
                Return Me.recipientVatField
            End Get
            Set
                Me.recipientVatField = value
                Me.RaisePropertyChanged("RecipientVat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property RecipientFiscalCode() As StringCondition
            Get
                Return Me.recipientFiscalCodeField
            End Get
            Set
                Me.recipientFiscalCodeField = value
                Me.RaisePropertyChanged("RecipientFiscalCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property SenderName() As StringCondition
            Get
                Return Me.senderNameField
            End Get
            Set
                Me.senderNameField = value
                Me.RaisePropertyChanged("SenderName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property SenderVat() As StringCondition
            Get
                Return Me.senderVatField
            End Get
            Set
                Me.senderVatField = value
                Me.RaisePropertyChanged("SenderVat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property SenderFiscalCode() As StringCondition
            Get
                Return Me.senderFiscalCodeField
            End Get
            Set
                Me.senderFiscalCodeField = value
                Me.RaisePropertyChanged("SenderFiscalCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as a StringCondition, so date values travel as text in whatever format the caller
        ''' supplies, not as xs:dateTime like DateStart and DateEnd.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property InvoiceDate() As StringCondition
            Get
                Return Me.invoiceDateField
            End Get
            Set
                Me.invoiceDateField = value
                Me.RaisePropertyChanged("InvoiceDate")
            End Set
        End Property
        
        ''' <summary>
        ''' NumberConditionOfString offers the base operands plus In, without StartsWith or
        ''' Contains; a StringCondition assigned here still serializes, tagged with xsi:type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property ElectronicInvoiceState() As NumberConditionOfString
            Get
                Return Me.electronicInvoiceStateField
            End Get
            Set
                Me.electronicInvoiceStateField = value
                Me.RaisePropertyChanged("ElectronicInvoiceState")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property ElectronicInvoiceOutcome() As NumberConditionOfString
            Get
                Return Me.electronicInvoiceOutcomeField
            End Get
            Set
                Me.electronicInvoiceOutcomeField = value
                Me.RaisePropertyChanged("ElectronicInvoiceOutcome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property TransmissionFormat() As NumberConditionOfString
            Get
                Return Me.transmissionFormatField
            End Get
            Set
                Me.transmissionFormatField = value
                Me.RaisePropertyChanged("TransmissionFormat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property InvoiceNumber() As StringCondition
            Get
                Return Me.invoiceNumberField
            End Get
            Set
                Me.invoiceNumberField = value
                Me.RaisePropertyChanged("InvoiceNumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property DocumentType() As NumberConditionOfString
            Get
                Return Me.documentTypeField
            End Get
            Set
                Me.documentTypeField = value
                Me.RaisePropertyChanged("DocumentType")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable flag with IsNullable, so an unset value is written as xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property AutoInvoiceTD01() As System.Nullable(Of Boolean)
            Get
                Return Me.autoInvoiceTD01Field
            End Get
            Set
                Me.autoInvoiceTD01Field = value
                Me.RaisePropertyChanged("AutoInvoiceTD01")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property RangeCondition() As RangeCondition
            Get
                Return Me.rangeConditionField
            End Get
            Set
                Me.rangeConditionField = value
                Me.RaisePropertyChanged("RangeCondition")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a wrapper with one string child per name; Nothing omits it. The names are not
        ''' checked against this class's properties here.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=24)>  _
        Public Property PropertiesToGet() As String()
            Get
                Return Me.propertiesToGetField
            End Get
            Set
                Me.propertiesToGetField = value
                Me.RaisePropertyChanged("PropertiesToGet")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Setters in this class pass literal property names; a mismatch after a rename notifies
        ''' listeners under the wrong name without any error.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Identifies one invoice file by IdInvoice and an optional IdSdi, plus an extraction flag;
    ''' nothing here requires either identifier to be set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FileInvoice
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private idInvoiceField As String
        
        ''' <summary>
        ''' Nullable Long with IsNullable, so an unset id is sent as xsi:nil, whereas IdInvoice, a
        ''' plain string, is omitted when Nothing.
        ''' </summary>
        Private idSdiField As System.Nullable(Of Long)
        
        Private extractionP7MField As Boolean
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property IdSdi() As System.Nullable(Of Long)
            Get
                Return Me.idSdiField
            End Get
            Set
                Me.idSdiField = value
                Me.RaisePropertyChanged("IdSdi")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain Boolean, always written and False unless set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ExtractionP7M() As Boolean
            Get
                Return Me.extractionP7MField
            End Get
            Set
                Me.extractionP7MField = value
                Me.RaisePropertyChanged("ExtractionP7M")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-invoke pattern as the other classes, notifying this instance's own
        ''' subscribers only.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
