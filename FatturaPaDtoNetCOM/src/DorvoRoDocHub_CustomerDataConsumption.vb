' Wraps a hub CustomerDataConsumption result as a COM-visible object. The parameterized
' constructor turns its service info and each consumption entry into new wrapper objects. The
' parameterless constructor, which COM creation uses, leaves both fields Nothing, and the
' properties read or replace them directly.
Imports System.Runtime.InteropServices
Imports System.Xml.Serialization

''' <summary>
''' ComClass gives the class its ClassId below. Registered COM clients depend on these GUIDs
''' staying the same.
''' </summary>
<ComClass(DorvoRoDocHub_CustomerDataConsumption.ClassId, DorvoRoDocHub_CustomerDataConsumption.InterfaceId, DorvoRoDocHub_CustomerDataConsumption.EventsId)>
Public Class DorvoRoDocHub_CustomerDataConsumption
    '#### GUID #############################################################################################
    Public Const ClassId As String = "6B5BE3EE-516D-40CA-9E46-97410312147E"
    Public Const InterfaceId As String = "1B56C103-DBF0-4E20-96C9-478C38C0E249"
    Public Const EventsId As String = "7CF49185-D669-45DD-BCAB-2B4522F942A0"
    '#######################################################################################################

    Public Sub New()
        MyBase.New()

    End Sub

    Public Sub New(p As FatturaPaWS.DorvoRoDocHubWS.CustomerDataConsumption)
        MyBase.New()
        serviceField = New DorvoRoDocHub_ServiceInfo(p.Service)
        ' VB arrays take an upper bound, hence Length - 1: three source entries give bounds 0 to
        ' 2, and an empty source gives a zero-length array. A Nothing source array throws
        ' NullReferenceException on Length.
        customerServicesConsumptionsField = New DorvoRoDocHub_CustomerServicesConsumption(p.CustomerServicesConsumptions.Length - 1) {}
        For i = 0 To p.CustomerServicesConsumptions.Length - 1
            ' The same index i is used on both sides, so wrappers keep the source order
            ' one-to-one.
            customerServicesConsumptionsField(i) = New DorvoRoDocHub_CustomerServicesConsumption(p.CustomerServicesConsumptions(i))
        Next
    End Sub


    Private serviceField As DorvoRoDocHub_ServiceInfo

    Private customerServicesConsumptionsField() As DorvoRoDocHub_CustomerServicesConsumption

    Public Property Service() As DorvoRoDocHub_ServiceInfo
        Get
            Return Me.serviceField
        End Get
        Set(value As DorvoRoDocHub_ServiceInfo)
            Me.serviceField = value
        End Set
    End Property

    Public Property CustomerServicesConsumptions() As DorvoRoDocHub_CustomerServicesConsumption()
        Get
            Return Me.customerServicesConsumptionsField
        End Get
        Set(value() As DorvoRoDocHub_CustomerServicesConsumption)
            Me.customerServicesConsumptionsField = value
        End Set
    End Property

End Class
