' A WCF client proxy sends an updateAeSAdjE payload to a remote service and returns the reply.
' Callers pass the bare payload to updateAeSAdjE or updateAeSAdjEAsync. Each wraps it in an
' updateAeSAdjERequest and calls through the port-type interface, whose explicit implementations
' forward it to the channel that ClientBase builds from the chosen endpoint. The synchronous path
' returns only the response's success member, while the asynchronous path returns a task of the
' whole response.
Namespace QUADALIN
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class updateAeSAdjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeSAdjEPortType)
    Implements OnlineForms.QUADALIN.updateAeSAdjEPortType
    
    ''' <summary>
    ''' With no arguments, ClientBase takes the endpoint for this contract from the application
    ''' configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Binding and address are supplied directly, so no endpoint configuration is read.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_updateAeSAdjEPortType_updateAeSAdjE(ByVal request As OnlineForms.QUADALIN.updateAeSAdjERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeSAdjEPortType.updateAeSAdjE
        ' Passes the wrapped request unchanged to the channel. Using an explicit interface name
        ' keeps this from clashing with the public overload that takes the bare payload.
        Return MyBase.Channel.updateAeSAdjE(request)
    End Function
    
    Function updateAeSAdjE(ByVal updateAeSAdjE1 As OnlineForms.QUADALIN.updateAeSAdjE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAeSAdjERequest = New OnlineForms.QUADALIN.updateAeSAdjERequest()
        inValue.updateAeSAdjE = updateAeSAdjE1
        ' Casting Me to the interface sends the call through the explicit implementation above
        ' rather than back into this overload.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeSAdjEPortType).updateAeSAdjE(inValue)
        ' Every response member other than success is discarded here.
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_updateAeSAdjEPortType_updateAeSAdjEAsync(ByVal request As OnlineForms.QUADALIN.updateAeSAdjERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeSAdjEPortType.updateAeSAdjEAsync
        Return MyBase.Channel.updateAeSAdjEAsync(request)
    End Function
    
    Function updateAeSAdjEAsync(ByVal updateAeSAdjE As OnlineForms.QUADALIN.updateAeSAdjE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAeSAdjERequest = New OnlineForms.QUADALIN.updateAeSAdjERequest()
        inValue.updateAeSAdjE = updateAeSAdjE
        ' Unlike the synchronous form, this returns a task of the full response without unwrapping
        ' success.
        Return CType(Me,OnlineForms.QUADALIN.updateAeSAdjEPortType).updateAeSAdjEAsync(inValue)
    End Function
    
End Class

''' <summary>
''' Because IsWrapped is false, the single body member is serialized directly as the message body,
''' with no extra wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeSAdjERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeSAdjE As OnlineForms.QUADALIN.updateAeSAdjE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a request be built and filled with its payload in one step.
    ''' </summary>
    Public Sub New(ByVal updateAeSAdjE As OnlineForms.QUADALIN.updateAeSAdjE)
        MyBase.New
        Me.updateAeSAdjE = updateAeSAdjE
    End Sub
End Class

End Namespace
