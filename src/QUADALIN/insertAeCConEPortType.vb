Option Strict On
Option Explicit On

Namespace QUADALIN
    
    ''' <summary>
    ''' Contract for insertAeCConE. A client endpoint in configuration binds to it through this
    ''' ConfigurationName string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCConEPortType")>  _
    Public Interface insertAeCConEPortType
        
        ''' <summary>
        ''' Sends an insertAeCConERequest and reads the reply as the shared
        ''' updateAePPhsPredResponse, so the result has the same shape as the other insert calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCConE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCConE(ByVal request As insertAeCConERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Same Action as the synchronous call, so awaiting the Task gives that same reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCConE", ReplyAction:="*")>  _
        Function insertAeCConEAsync(ByVal request As insertAeCConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
