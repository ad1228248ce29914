' Service client for the saveReverse operation, built like the template client. ClientBase owns
' the channel, the constructors only choose the endpoint, and the named wrappers pack a
' saveReverse payload into a saveReverseRequest before calling through the contract. The reply
' message type is updateAePPhsPredResponse, and the synchronous wrapper returns only its success
' part.
Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class saveReversePortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.saveReversePortType)
        Implements OnlineForms.QUADALIN.saveReversePortType
        
        ''' <summary>
        ''' Requires exactly one endpoint configured for this contract; otherwise ClientBase throws.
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
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation, hidden from IntelliSense, that passes the request
        ''' message straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_saveReversePortType_saveReverse(ByVal request As OnlineForms.QUADALIN.saveReverseRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.saveReversePortType.saveReverse
            Return MyBase.Channel.saveReverse(request)
        End Function
        
        ''' <summary>
        ''' Calls through the interface cast because the implementing member has another name on the
        ''' class. It returns the reply's success part and drops the envelope.
        ''' </summary>
        Public Function saveReverse(ByVal saveReverse1 As OnlineForms.QUADALIN.saveReverse) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.saveReverseRequest = New OnlineForms.QUADALIN.saveReverseRequest()
            inValue.saveReverse = saveReverse1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, OnlineForms.QUADALIN.saveReversePortType).saveReverse(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_saveReversePortType_saveReverseAsync(ByVal request As OnlineForms.QUADALIN.saveReverseRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.saveReversePortType.saveReverseAsync
            Return MyBase.Channel.saveReverseAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full updateAePPhsPredResponse task rather than its success part, so callers
        ''' who await it must unwrap success themselves.
        ''' </summary>
        Public Function saveReverseAsync(ByVal saveReverse As OnlineForms.QUADALIN.saveReverse) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.saveReverseRequest = New OnlineForms.QUADALIN.saveReverseRequest()
            inValue.saveReverse = saveReverse
            Return CType(Me, OnlineForms.QUADALIN.saveReversePortType).saveReverseAsync(inValue)
        End Function
    End Class
    
End Namespace
