' Lifts the data contract serializer's object-graph item limit on an endpoint this behavior is
' added to, so messages with very many objects do not exceed it while being serialized or read.
' WCF calls ApplyClientBehavior on the client side and ApplyDispatchBehavior on the service side,
' and both run the same shared routine. The other two interface members do nothing.
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

<System.Runtime.InteropServices.ComVisible(False)>
Public Class ReaderQuotaExtension
    Implements IEndpointBehavior
    Public Sub AddBindingParameters(ByVal endpoint As ServiceEndpoint,
                                     ByVal bindingParameters As BindingParameterCollection) _
                                     Implements IEndpointBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyClientBehavior(ByVal endpoint As ServiceEndpoint,
      ByVal clientRuntime As ClientRuntime) _
      Implements IEndpointBehavior.ApplyClientBehavior
        ModifyDataContractSerializerBehavior(endpoint)
    End Sub

    Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceEndpoint,
      ByVal endpointDispatcher As System.ServiceModel.Dispatcher.EndpointDispatcher) _
      Implements IEndpointBehavior.ApplyDispatchBehavior
        ModifyDataContractSerializerBehavior(endpoint)
    End Sub

    Public Sub Validate(ByVal endpoint As ServiceEndpoint) _
      Implements IEndpointBehavior.Validate
    End Sub

    ''' <summary>
    ''' Walks every operation of the endpoint's contract. Operations whose behaviors hold no
    ''' DataContractSerializerOperationBehavior, such as ones using another serializer, are left
    ''' unchanged. Being Shared, the routine can also be called directly on an endpoint without
    ''' adding the behavior.
    ''' </summary>
    Public Shared Sub ModifyDataContractSerializerBehavior(ByVal endpoint As ServiceEndpoint)
        For Each operationDescription As OperationDescription In endpoint.Contract.Operations
            For Each behaviorDescription As IOperationBehavior In operationDescription.Behaviors
                Dim DataContractBehavior As [DataContractSerializerOperationBehavior] = TryCast(behaviorDescription, [DataContractSerializerOperationBehavior])
                If DataContractBehavior IsNot Nothing Then
                    DataContractBehavior.MaxItemsInObjectGraph = Int32.MaxValue
                End If
            Next
        Next
    End Sub
End Class
