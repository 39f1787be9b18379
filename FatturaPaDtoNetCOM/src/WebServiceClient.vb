' Logs the SOAP request and reply of WCF client calls. When WsXmBehaviorInspector is added to an
' endpoint, it installs a WsXmlClientInspector in the client runtime. WCF then calls
' BeforeSendRequest before each request is sent and AfterReceiveReply after each reply arrives.
' Both write through LogMessage with a timestamp, and each is controlled by its own flag.
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Dispatcher
Imports System.ServiceModel.Description

<System.Runtime.InteropServices.ComVisible(False)>
Friend Class WsXmlClientInspector
    Implements IClientMessageInspector

    Public Property LogRequest As Boolean = True
    Public Property LogResponse As Boolean = True
    ''' <summary>
    ''' Any logging error is swallowed, so a failure to write the log never breaks the call itself.
    ''' </summary>
    Public Sub AfterReceiveReply(ByRef reply As Channels.Message, correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
        Try
            If (LogResponse) Then LogMessage("Reply" & vbNewLine & reply.ToString & vbNewLine & vbNewLine, True)
        Catch ex As Exception

        End Try

    End Sub

    Public Function BeforeSendRequest(ByRef request As Channels.Message, channel As IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
        Try
            If (LogRequest) Then LogMessage("Request" & vbNewLine & request.ToString & vbNewLine & vbNewLine, True)
        Catch ex As Exception

        End Try

        ' No correlation state is needed, so AfterReceiveReply receives Nothing.
        Return Nothing
    End Function
End Class

<System.Runtime.InteropServices.ComVisible(False)>
Public Class WsXmBehaviorInspector
    Implements IEndpointBehavior

    Public Sub Validate(endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
    End Sub

    Public Sub AddBindingParameters(endpoint As ServiceEndpoint, bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyDispatchBehavior(endpoint As ServiceEndpoint, endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
    End Sub

    Public Sub ApplyClientBehavior(endpoint As ServiceEndpoint, clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
        ' Each endpoint gets a new inspector with both flags at their default of True. The
        ' dispatch side is left alone, so only client calls are logged.
        clientRuntime.MessageInspectors.Add(New WsXmlClientInspector())
    End Sub
End Class
